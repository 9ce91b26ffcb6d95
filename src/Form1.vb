' Provides one window that shreds files the user picks, wipes a whole chosen folder, and scans
' fixed roots for files and folders that match fixed names and patterns. It can also delete a
' folder picked under Program Files or the Startup folder. Four panels act as a menu: each click
' hides every option control and shows only its own group, and back buttons restore the plain
' menu. Scans go through all(), which fills List2 with matching folders and List1 with matching
' files; extract() then adds every file inside the List2 folders to List1. Selecting a List1 item,
' by a click or by Delete_list stepping the selection, overwrites that file 42 times from the HD
' source files under the install folder, deletes it and rescans. TextBox1 carries the current path
' between these steps, and the Deleting flag decides how failures are reported.
Imports System.IO

Public Class Form1

    ''' <summary>
    ''' Every panel handler first hides the full set of option controls and then shows its own. That
    ''' way switching panels never leaves another group's buttons on screen. Here the group is
    ''' Button1, which shreds one picked file, and Button8, which returns to the menu.
    ''' </summary>
    Private Sub Panel1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel1.Click
        Me.BackgroundImage = My.Resources.menuoptions
        'Hide other options
        TabControl1.Visible = False
        TabControl2.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        List1.Visible = False
        Button10.Visible = False
        Label6.Visible = False
        Button13.Visible = False
        'Delete a file
        Button1.Visible = True
        Button8.Visible = True
        '______________________________
    End Sub

    ''' <summary>
    ''' Hover captions: entering a panel shows its label and leaving hides it. Panel2 to Panel4
    ''' repeat this with Label2 to Label4.
    ''' </summary>
    Private Sub Panel1_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Panel1.MouseEnter
        Label1.Visible = True
    End Sub

    Private Sub Panel1_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Panel1.MouseLeave
        Label1.Visible = False
    End Sub

    ''' <summary>
    ''' Same hide-then-show pattern as Panel1_Click. The group shown here is Button7, which wipes a
    ''' chosen folder, and Button2, which returns to the menu.
    ''' </summary>
    Private Sub Panel2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel2.Click
        Me.BackgroundImage = My.Resources.menuoptions
        'Hide other options
        TabControl1.Visible = False
        TabControl2.Visible = False
        Button10.Visible = False
        Label6.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        List1.Visible = False
        Button13.Visible = False
        'Delete a Folder
        Button7.Visible = True
        Button2.Visible = True
        '___________________________________
    End Sub

    Private Sub Panel2_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Panel2.MouseEnter
        Label2.Visible = True
    End Sub

    Private Sub Panel2_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Panel2.MouseLeave
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' Shows TabControl1 together with Button4, which runs a scan through all(), and Button3, which
    ''' returns to the menu.
    ''' </summary>
    Private Sub Panel3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel3.Click
        Me.BackgroundImage = My.Resources.menuoptions
        'Hide other options
        TabControl1.Visible = False
        TabControl2.Visible = False
        Button10.Visible = False
        Label6.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        List1.Visible = False
        Button13.Visible = False
        'Clean browser
        TabControl1.Visible = True
        Button4.Visible = True
        Button3.Visible = True
        '_______________________________
    End Sub

    Private Sub Panel3_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Panel3.MouseEnter
        Label3.Visible = True
    End Sub

    Private Sub Panel3_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Panel3.MouseLeave
        Label3.Visible = False
    End Sub

    ''' <summary>
    ''' Shows TabControl2 with Button5 (scan), Button6 (back), Button9 (remove a folder picked under
    ''' Program Files) and Button13 (remove a folder picked under Startup).
    ''' </summary>
    Private Sub Panel4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Panel4.Click
        Me.BackgroundImage = My.Resources.menuoptions
        'Hiding other options
        TabControl1.Visible = False
        TabControl2.Visible = False
        List1.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        Button10.Visible = False
        Label6.Visible = False
        Button13.Visible = False
        'Choice visibility
        TabControl2.Visible = True
        Button5.Visible = True
        Button6.Visible = True
        Button9.Visible = True
        Button13.Visible = True
        '__________________________________
    End Sub

    Private Sub Panel4_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Panel4.MouseEnter
        Label4.Visible = True
    End Sub

    Private Sub Panel4_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Panel4.MouseLeave
        Label4.Visible = False
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Application.Exit closes this form again; under Mono that re-entry would recurse without end.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()

    End Sub

    ''' <summary>
    ''' Runs once when the form loads. It plays the startup sound, fills the system info labels,
    ''' then checks for the install folder. Every Overwrite call reads its HD*.txt.txt source files
    ''' from that folder, so no shredding path can work without it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' AudioPlayMode.Background returns at once, so the checks below run while the sound is
        ' still playing.
        My.Computer.Audio.Play(My.Resources.startup_14, AudioPlayMode.Background)
        Label5.Text = My.Computer.Info.OSFullName
        ' TotalPhysicalMemory is a count of bytes, joined to the text as digits; on a machine with
        ' 8 GiB the label reads "8589934592 Bytes RAM".
        Label7.Text = My.Computer.Info.TotalPhysicalMemory & " Bytes RAM"
        ' The Then branch is empty, so only the missing-folder case acts: it shows the error and
        ' asks the application to exit.
        If My.Computer.FileSystem.DirectoryExists("C:\Program Files\Uninstall Master X2") Then
        Else
            MsgBox("Please Re-Install Uninstall Master on the C:\ Drive", MsgBoxStyle.Critical)
            Application.Exit()
        End If
        MsgBox("Please close all other programs before using this one! Mainly because this program uses most of the cpu!", MsgBoxStyle.Exclamation)

    End Sub

    ''' <summary>
    ''' Back button of the Panel2 group. It restores the plain menu background and hides every
    ''' option control. The other back and cancel paths repeat the same reset inline.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Me.BackgroundImage = My.Resources.menu
        'Hide Options
        TabControl1.Visible = False
        TabControl2.Visible = False
        List1.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        Button10.Visible = False
        Label6.Visible = False
        Button13.Visible = False
        '_______________
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.BackgroundImage = My.Resources.menu
        'Hide Options
        TabControl1.Visible = False
        TabControl2.Visible = False
        List1.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        Button10.Visible = False
        Label6.Visible = False
        Button13.Visible = False
        '_______________
    End Sub

    ''' <summary>
    ''' Removes a picked folder and everything in it in one DeleteDirectory call, with no overwrite
    ''' passes. A Yes/No confirmation that names the path comes first.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button9.Click
        FolderBrowserDialog2.Description = "Uninstall Software, Click on the Program Folder that you want to uninstall and click OK"
        FolderBrowserDialog2.ShowNewFolderButton = False
        ' RootFolder limits the browse tree to Program Files, so the user can only pick folders
        ' under it. Where the system has no such folder, the dialog opens at its default root.
        If Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) <> "" Then FolderBrowserDialog2.RootFolder = Environment.SpecialFolder.ProgramFiles
        FolderBrowserDialog2.ShowDialog()
        Try
            ' Only a Yes answer deletes. Any other answer shows the cancel message and resets the
            ' screen to the menu, the same reset Button2_Click does.
            If MsgBox("WARNING! THIS WILL UNINSTALL THE PROGRAM: " & FolderBrowserDialog2.SelectedPath & ". Are you sure you want to continue?", MsgBoxStyle.YesNo, "Uninstall Program?") = MsgBoxResult.Yes Then
                ' DeleteAllContents removes the folder together with all its files and subfolders.
                ' A file in use or a folder that may not be removed makes this throw, and the
                ' Catch below reports it.
                My.Computer.FileSystem.DeleteDirectory(FolderBrowserDialog2.SelectedPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
                MsgBox("Program Uninstalled", MsgBoxStyle.Information)
                ' Empties the cleaner list, whose entries came from an earlier all() run.
                List1.Items.Clear()
                'Deletes Items After Deletion


            Else : MsgBox("Software Deletion Cancelled")
                'Hide Options
                Me.BackgroundImage = My.Resources.menu
                TabControl1.Visible = False
                TabControl2.Visible = False
                List1.Visible = False
                Button1.Visible = False
                Button2.Visible = False
                Button3.Visible = False
                Button4.Visible = False
                Button5.Visible = False
                Button6.Visible = False
                Button7.Visible = False
                Button8.Visible = False
                Button9.Visible = False
                Button11.Visible = False
                Button10.Visible = False
                Label6.Visible = False
                Button13.Visible = False
                List1.Visible = False
                '_______________

            End If
        Catch ex As Exception
            ' The same failure text is used by every deletion path in this form, whether a shred
            ' pass, a file delete or a folder delete failed.
            MsgBox("HD Sercure Deletion Failed", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Shreds one picked file: 42 overwrite passes, then a normal delete. The 21 HD source files
    ''' (HD and HD1 to HD20) are each written over the target twice, in the same order, which gives
    ''' the 42 named in the message.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        OpenFileDialog1.Title = "Delete File"
        ' Resetting FileName means a cancelled dialog leaves it empty. If the user then answers
        ' Yes, the first Overwrite throws on the empty path, the Catch shows the failure message,
        ' and no file is touched.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Multiselect = False

        OpenFileDialog1.ShowDialog()
        Try
            If MsgBox("WARNING! THIS WILL PERMANANTLY DELETE: " & OpenFileDialog1.FileName & ". Are you sure you want to continue?", MsgBoxStyle.YesNo, "Delete File?") = MsgBoxResult.Yes Then


                ' Each Overwrite writes the content of one HD source file over the picked file's
                ' own bytes, in place.
                Overwrite("C:\Program Files\Uninstall Master X2\HD.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD1.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD2.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD3.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD4.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD5.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD6.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD7.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD8.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD9.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD10.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD11.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD12.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD13.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD14.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD15.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD16.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD17.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD18.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD19.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD20.txt.txt", OpenFileDialog1.FileName)

                ' Second round of the same 21 sources, passes 22 to 42.
                Overwrite("C:\Program Files\Uninstall Master X2\HD.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD1.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD2.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD3.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD4.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD5.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD6.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD7.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD8.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD9.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD10.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD11.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD12.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD13.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD14.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD15.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD16.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD17.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD18.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD19.txt.txt", OpenFileDialog1.FileName)
                Overwrite("C:\Program Files\Uninstall Master X2\HD20.txt.txt", OpenFileDialog1.FileName)

                MsgBox("Hyper Delete secure delete Algorithm worked at 42 passes, now moving on to final deletion")
                ' The delete runs only after all passes. Any failed pass, such as a missing source
                ' file or a target held open elsewhere, throws before this line and leaves the
                ' file in place, overwritten by the passes that did finish.
                My.Computer.FileSystem.DeleteFile(OpenFileDialog1.FileName)

                MsgBox("File Permanantly Deleted", MsgBoxStyle.Information)
            Else : MsgBox("File Deletion Cancelled")
                'Hide Options
                Me.BackgroundImage = My.Resources.menu
                TabControl1.Visible = False
                TabControl2.Visible = False
                List1.Visible = False
                Button1.Visible = False
                Button2.Visible = False
                Button3.Visible = False
                Button4.Visible = False
                Button5.Visible = False
                Button6.Visible = False
                Button7.Visible = False
                Button8.Visible = False
                Button9.Visible = False
                Button11.Visible = False
                Button10.Visible = False
                Label6.Visible = False
                Button13.Visible = False
                List1.Visible = False
                '_______________

            End If
        Catch ex As Exception
            MsgBox("HD Sercure Deletion Failed", MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' Deletes every file listed in List1. Each step moves the selection forward one place. That
    ''' fires List1_SelectedIndexChanged, which does the actual overwrite, delete and rescan.
    ''' </summary>
    Private Sub Delete_list()
        Deleting = True
        Do
            Try

                ' After the handler rescans, List1 has no selection (index -1), so -1 + 1 = 0
                ' selects the first item of the fresh list each time. A file that fails keeps its
                ' place, and the next step moves on to the file after it.
                List1.SelectedIndex = List1.SelectedIndex + 1


            Catch ex As Exception
                ' Setting an index the list does not have throws. That happens once the rescan
                ' returns an empty list, or once every file still listed has failed.
                Exit Do
            End Try
        Loop
        Deleting = False
        ' After the loop, each entry still listed is one whose deletion threw. A successful
        ' deletion is followed by a rescan that no longer finds that file.
        If List1.Items.Count > 0 Then MsgBox("HD Sercure Deletion Failed", MsgBoxStyle.Critical)

    End Sub

    ' True while Delete_list runs, so that a file that fails is reported once when the list is
    ' done, not again on each retry after a rescan.
    Private Deleting As Boolean

    ''' <summary>
    ''' Runs on every selection change, whether from a user click or a Delete_list step, and deletes
    ''' the selected file at once with no confirmation. On success it rebuilds the lists from
    ''' scratch, so each deletion reruns every enabled search. If HD_Delete_File throws, the lists
    ''' and the selection stay as they were, which is what lets Delete_list step past the failed
    ''' entry.
    ''' </summary>
    Private Sub List1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles List1.SelectedIndexChanged
        Try

            ' SelectedItem is an Object holding the path string. The path passes through TextBox1
            ' because HD_Delete_File takes no argument and reads it from there.
            TextBox1.Text = List1.SelectedItem
            HD_Delete_File()

            List1.Items.Clear()
            List2.Items.Clear()
            List3.Items.Clear()
            all()
            ' Cleared after the rescan because extract() also writes folder paths into TextBox1
            ' while all() runs.
            TextBox1.Clear()

        Catch ex As Exception
            If Not Deleting Then MsgBox("HD Sercure Deletion Failed", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Applies 42 Overwrite passes to the path in TextBox1, then deletes it. A pass that throws
    ''' ends the method before the delete, and the exception goes up to List1_SelectedIndexChanged.
    ''' </summary>
    Private Sub HD_Delete_File()
        Overwrite("C:\Program Files\Uninstall Master X2\HD.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD1.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD2.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD3.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD4.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD5.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD6.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD7.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD8.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD9.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD10.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD11.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD12.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD13.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD14.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD15.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD16.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD17.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD18.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD19.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD20.txt.txt", TextBox1.Text)

        ' Second round of the same 21 sources; together with the first round it makes 42 passes.
        Overwrite("C:\Program Files\Uninstall Master X2\HD.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD1.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD2.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD3.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD4.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD5.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD6.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD7.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD8.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD9.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD10.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD11.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD12.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD13.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD14.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD15.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD16.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD17.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD18.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD19.txt.txt", TextBox1.Text)
        Overwrite("C:\Program Files\Uninstall Master X2\HD20.txt.txt", TextBox1.Text)
        ' Delete_list progresses because of this plain delete: the rescan that follows must stop
        ' finding the file, otherwise the same entry would be selected again.
        My.Computer.FileSystem.DeleteFile(TextBox1.Text)
    End Sub

    ''' <summary>
    ''' One overwrite pass: writes the source file's content over the target from its start, again
    ''' and again until the target's whole length is covered, without truncating it. A copy over
    ''' the file would free its old clusters with the data still on them.
    ''' </summary>
    Private Sub Overwrite(ByVal source As String, ByVal target As String)
        ' The whole source is read into memory on every pass, and its bytes are the pattern tiled
        ' over the target.
        Dim content As Byte() = File.ReadAllBytes(source)
        ' FileMode.Open needs the target to exist and keeps its current bytes, so writing starts
        ' at offset 0 over them. A missing target throws FileNotFoundException, which ends the
        ' pass sequence of the caller.
        Using stream As New FileStream(target, FileMode.Open, FileAccess.Write)
            ' Length is read before any write, so the loop stops once the original size is
            ' covered. The last write may run past it: with a 1,000-byte source and a 2,500-byte
            ' target, writes start at 0, 1,000 and 2,000, Position ends at 3,000, and the file
            ' grows to 3,000 bytes.
            Dim length As Long = stream.Length
            ' The test comes after the write, so a zero-length target still receives one full copy
            ' of the source and grows to its size.
            Do
                stream.Write(content, 0, content.Length)
            Loop While stream.Position < length
            ' Flush(True) pushes the bytes through both the stream buffer and the operating
            ' system's file buffers to the disk before the next pass reopens the file.
            stream.Flush(True)
        End Using
    End Sub

    ''' <summary>
    ''' Directory.GetDirectories and GetFiles with AllDirectories throw at the first folder that may
    ''' not be read (such as the access-denied junctions under C:\Users) and return nothing. These
    ''' search folder by folder and skip the folders that may not be read.
    ''' </summary>
    Private Function SearchDirectories(ByVal path As String, ByVal pattern As String) As String()
        ' The pattern is matched only against the names of this folder's direct children. The
        ' recursion below then walks into every subfolder, matching or not, so a matching folder
        ' nested inside another matching one is listed too. This first call is outside any Try: an
        ' unreadable start folder throws to the caller, which is how the parent call skips it.
        Dim found As New List(Of String)(Directory.GetDirectories(path, pattern))
        ' Listing the children again without the pattern gives every subfolder to recurse into.
        For Each folder In Directory.GetDirectories(path)
            Try
                ' A subfolder that throws is dropped along with everything below it. Results
                ' already gathered from its siblings stay in the list.
                found.AddRange(SearchDirectories(folder, pattern))
            Catch
            End Try
        Next
        ' Results are in discovery order: this folder's own matches first, then each subfolder's
        ' matches, depth first.
        Return found.ToArray()
    End Function

    ''' <summary>
    ''' Same walk as SearchDirectories, but the pattern is matched against the files in each folder.
    ''' With "*.*" it returns every file under the path. An empty or missing path throws from the
    ''' first GetFiles, and the caller's Try turns that into adding nothing.
    ''' </summary>
    Private Function SearchFiles(ByVal path As String, ByVal pattern As String) As String()
        Dim found As New List(Of String)(Directory.GetFiles(path, pattern))
        For Each folder In Directory.GetDirectories(path)
            Try
                ' Same skip rule as in SearchDirectories: one unreadable subfolder loses only its
                ' own subtree.
                found.AddRange(SearchFiles(folder, pattern))
            Catch
            End Try
        Next
        Return found.ToArray()
    End Function

    ''' <summary>
    ''' Rebuilds the whole scan. Each checked option adds matches from fixed roots, folders to List2
    ''' and files to List1, and then extract() turns each folder in List2 into its files. Results
    ''' are appended in option order with no check for repeats, so a file matched by two options is
    ''' listed twice, such as Extensions.cache under both CheckBox10 and CheckBox13. Everything runs
    ''' on the UI thread, so the form does not respond until the scan ends.
    ''' </summary>
    Private Sub all()
        ' Clearing first makes the result depend only on the current checkboxes and the disk,
        ' which the rescan after each deletion relies on.
        List1.Items.Clear()
        List2.Items.Clear()
        List3.Items.Clear()
        ' Each root is searched in its own Try. A missing or unreadable root makes SearchFiles or
        ' SearchDirectories throw, and separate Try blocks keep one failure from dropping the
        ' other searches.
        If CheckBox1.Checked = True Then
            Try
                List2.Items.AddRange(SearchDirectories("C:\Users", "Temporary Internet Files"))
            Catch ex As Exception

            End Try
            Try
                List2.Items.AddRange(SearchDirectories("C:\Documents and Settings", "Temporary Internet Files"))
            Catch
            End Try
        End If
        If CheckBox2.Checked = True Then
            Try
                List2.Items.AddRange(SearchDirectories("C:\Users", "Cookies"))

            Catch
            End Try
            Try
                List2.Items.AddRange(SearchDirectories("C:\Documents and Settings", "Cookies"))
            Catch
            End Try
        End If

        If CheckBox5.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "Index.DAT"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "Index.DAT"))
            Catch
            End Try
        End If
        If CheckBox11.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "Places.sqlite"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "Places.sqlite"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "search.sqlite"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "search.sqlite"))
            Catch
            End Try
        End If
        If CheckBox17.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "Content-prefs.sqlite"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "Content-prefs.sqlite"))
            Catch
            End Try
        End If
        If CheckBox9.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "Downloads.sqlite"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "Downloads.sqlite"))
            Catch
            End Try
        End If
        If CheckBox15.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "Webappstore.sqlite"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "Webappstore.sqlite"))
            Catch
            End Try
        End If
        If CheckBox16.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "*.src"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "*.src"))
            Catch
            End Try
        End If
        If CheckBox14.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "Permissions.sqlite"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "Permissions.sqlite"))
            Catch
            End Try
        End If
        If CheckBox8.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "Cookies.sqlite"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "Cookies.sqlite"))
            Catch
            End Try
        End If
        If CheckBox10.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "Extensions.cache"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "Extensions.cache"))
            Catch
            End Try
        End If
        If CheckBox13.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "*.cache"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "*.cache"))
            Catch
            End Try

            ' With CheckBox13, folders named Cache and Cache(1) to Cache(5) go to List2, whose
            ' files extract() later adds. These come on top of the *.cache files found directly
            ' above.
            Try
                List2.Items.AddRange(SearchDirectories("C:\Users", "Cache"))
            Catch
            End Try
            Try
                List2.Items.AddRange(SearchDirectories("C:\Documents and Settings", "Cache"))
            Catch
            End Try

            Try
                List2.Items.AddRange(SearchDirectories("C:\Users", "Cache(1)"))
            Catch
            End Try
            Try
                List2.Items.AddRange(SearchDirectories("C:\Documents and Settings", "Cache(1)"))
            Catch
            End Try


            Try
                List2.Items.AddRange(SearchDirectories("C:\Users", "Cache(2)"))
            Catch
            End Try
            Try
                List2.Items.AddRange(SearchDirectories("C:\Documents and Settings", "Cache(2)"))
            Catch
            End Try
            Try
                List2.Items.AddRange(SearchDirectories("C:\Users", "Cache(3)"))
            Catch
            End Try
            Try
                List2.Items.AddRange(SearchDirectories("C:\Documents and Settings", "Cache(3)"))
            Catch
            End Try
            Try
                List2.Items.AddRange(SearchDirectories("C:\Users", "Cache(4)"))
            Catch
            End Try
            Try
                List2.Items.AddRange(SearchDirectories("C:\Documents and Settings", "Cache(4)"))
            Catch
            End Try
            Try
                List2.Items.AddRange(SearchDirectories("C:\Users", "Cache(5)"))
            Catch
            End Try
            Try
                List2.Items.AddRange(SearchDirectories("C:\Documents and Settings", "Cache(5)"))
            Catch
            End Try
        End If
        If CheckBox12.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "formhistory.sqlite"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "formhistory.sqlite"))
            Catch
            End Try
        End If
        '_______________________________________________________________________________________________
        If CheckBox19.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "Global.Dat"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "Global.Dat"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "Vlink4.Dat"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "Vlink4.Dat"))
            Catch
            End Try
        End If
        If CheckBox20.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "autosave.win"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "autosave.win"))
            Catch
            End Try
        End If
        If CheckBox21.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "Download.Dat"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "Download.Dat"))
            Catch
            End Try
        End If
        If CheckBox22.Checked = True Then
            Try
                ' The only option rooted under Program Files. It looks for cache4 folders below
                ' the Opera folder and nowhere else.
                List2.Items.AddRange(SearchDirectories("C:\Program Files\Opera", "cache4"))
            Catch
            End Try
        End If
        If CheckBox23.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "Cookies4.Dat"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "Cookies4.Dat"))
            Catch
            End Try
        End If
        '______________________________________________________________________________________________________________________________
        If CheckBox24.Checked = True Then
            Try
                List2.Items.AddRange(SearchDirectories("C:\Users", "Recent"))
            Catch
            End Try
            Try
                List2.Items.AddRange(SearchDirectories("C:\Documents and Settings", "Recent"))
            Catch
            End Try

        End If
        'Clear Cache
        If CheckBox4.Checked = True Then
            Try
                ' Searches the whole C:\ drive for folders named cache. Windows names match
                ' regardless of case, so folders already found by CheckBox13's Cache search under
                ' C:\Users are listed again.
                List2.Items.AddRange(SearchDirectories("C:\", "cache"))

            Catch
            End Try
        End If

        'Flash Cleaner
        If CheckBox34.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "*.sol"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "*.sol"))
            Catch
            End Try
        End If
        If CheckBox35.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\Users", "*.qtch"))
            Catch
            End Try
            Try
                List1.Items.AddRange(SearchFiles("C:\Documents and Settings", "*.qtch"))
            Catch
            End Try
        End If
        If CheckBox26.Checked = True Then
            Try
                ' Like CheckBox4, this walks the entire C:\ drive, here for folders named Temp,
                ' whose files all go to List1 through extract().
                List2.Items.AddRange(SearchDirectories("C:\", "Temp"))
            Catch
            End Try
        End If
        If CheckBox31.Checked = True Then
            Try
                ' CheckBox31, CheckBox30 and CheckBox27 each walk the whole C:\ drive for one
                ' extension, which makes them the slowest options. They also run again after every
                ' single deletion through the rescan.
                List1.Items.AddRange(SearchFiles("C:\", "*.Log"))
            Catch
            End Try
        End If
        If CheckBox30.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\", "*.Dmp"))
            Catch
            End Try
        End If
        If CheckBox27.Checked = True Then
            Try
                List1.Items.AddRange(SearchFiles("C:\", "*.Tmp"))
            Catch
            End Try
        End If
        '_____________________________________________________________________________________________________________________________________
        Try
            ' Files of the folder last picked in FolderBrowserDialog1 are always added, whatever
            ' is checked. Button7_Click relies on this to list the folder it is about to wipe, and
            ' clears the pick when the user declines, so that no later scan lists that folder.
            List1.Items.AddRange(SearchFiles(FolderBrowserDialog1.SelectedPath, "*.*"))
        Catch
        End Try

        ' extract() must run after every List2 folder has been added, since it walks List2 once
        ' from the top.
        extract()
        ' Button11 (shred the whole list), Label6 and Button10 (back) appear only once a scan has
        ' finished.
        Button11.Visible = True
        Label6.Visible = True
        Button10.Visible = True
    End Sub

    ''' <summary>
    ''' Walks List2 by selection, top to bottom, and adds every file under each folder to List1.
    ''' List2 was cleared at the start of all(), so its selection starts at -1 and the first step
    ''' selects index 0. The step past the last folder, or the first step on an empty List2, throws
    ''' and ends the loop.
    ''' </summary>
    Private Sub extract()
        Do
            Try

                List2.SelectedIndex = List2.SelectedIndex + 1

            Catch ex As Exception
                Exit Do
            End Try
            Try
                ' TextBox1 is used as scratch space for the directory path.
                ' List1_SelectedIndexChanged overwrites and clears it around each deletion.
                TextBox1.Text = List2.SelectedItem
                ' A folder that is gone or cannot be read throws here and is skipped, and the loop
                ' moves on to the next folder. Files inside nested matched folders can be added
                ' twice, once for each matched parent.
                List1.Items.AddRange(SearchFiles(TextBox1.Text, "*.*"))
            Catch ex As Exception

            End Try
        Loop
    End Sub

    ''' <summary>
    ''' Scan for the Panel3 group. It shows only List1 on the cleaner background, shows two notices,
    ''' then runs all(). Button5_Click does the same for the Panel4 group.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        Me.BackgroundImage = My.Resources.cleaner

        'Hiding other options
        TabControl1.Visible = False
        TabControl2.Visible = False
        List1.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        Button10.Visible = False
        Label6.Visible = False
        Button13.Visible = False
        'Choice visibility
        List1.Visible = True
        MsgBox("This process may take a while, please do not touch your computer when this process is happening", MsgBoxStyle.Exclamation)
        MsgBox("After the cleaner has finished analyzing, you don't need to click on the 'secure delete' button to delete the files. If you want to delete the files manually, then just click on the files in the cleaner box", MsgBoxStyle.Information)
        TextBox2.Text = "do"
        all()
        '__________________________________

    End Sub
    ''' <summary>
    ''' Deletes a folder picked under the Startup special folder, with all its contents and no
    ''' overwrite passes, after a Yes/No confirmation that names the path.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button13.Click
        FolderBrowserDialog3.Description = "Take off Software at startup, Click on the Program Folder that you want to uninstall and click OK"
        FolderBrowserDialog3.ShowNewFolderButton = False
        ' The browse tree is rooted at the current user's Startup folder, where the system has
        ' one; otherwise the dialog opens at its default root.
        If Environment.GetFolderPath(Environment.SpecialFolder.Startup) <> "" Then FolderBrowserDialog3.RootFolder = Environment.SpecialFolder.Startup
        FolderBrowserDialog3.ShowDialog()
        Try
            If MsgBox("WARNING! THIS WILL DELETE  THE STARTUP ENTRY: " & FolderBrowserDialog3.SelectedPath & ". Are you sure you want to continue?", MsgBoxStyle.YesNo, "Delete startup entry?") = MsgBoxResult.Yes Then
                ' Any failure, such as a file in use, lands in the Catch below, which shows the
                ' shared failure message.
                My.Computer.FileSystem.DeleteDirectory(FolderBrowserDialog3.SelectedPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
                MsgBox("Folder was successfully deleted", MsgBoxStyle.Information)


            Else : MsgBox("deletion Cancelled")
                'Hide Options
                Me.BackgroundImage = My.Resources.menu
                TabControl1.Visible = False
                TabControl2.Visible = False
                List1.Visible = False
                Button1.Visible = False
                Button2.Visible = False
                Button3.Visible = False
                Button4.Visible = False
                Button5.Visible = False
                Button6.Visible = False
                Button7.Visible = False
                Button8.Visible = False
                Button9.Visible = False
                Button11.Visible = False
                Button10.Visible = False
                Label6.Visible = False
                Button13.Visible = False
                '_______________

            End If
        Catch ex As Exception
            MsgBox("HD Sercure Deletion Failed", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Back button of the Panel1 group; the same reset as Button2_Click.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button8.Click
        Me.BackgroundImage = My.Resources.menu
        'Hide Options
        TabControl1.Visible = False
        TabControl2.Visible = False
        List1.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        Button10.Visible = False
        Label6.Visible = False
        Button13.Visible = False
        '_______________


    End Sub

    ''' <summary>
    ''' Back button of the Panel4 group; the same reset as Button2_Click.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        Me.BackgroundImage = My.Resources.menu
        'Hide Options
        TabControl1.Visible = False
        TabControl2.Visible = False
        List1.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        Button10.Visible = False
        Label6.Visible = False
        Button13.Visible = False
        '_______________

    End Sub

    ''' <summary>
    ''' Back button of the Panel3 group; the same reset as Button2_Click.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Me.BackgroundImage = My.Resources.menu
        'Hide Options
        TabControl1.Visible = False
        TabControl2.Visible = False
        List1.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        Button10.Visible = False
        Label6.Visible = False
        Button13.Visible = False
        List1.Visible = False
        '_______________

    End Sub

    ''' <summary>
    ''' Same scan as Button4_Click, started from the Panel4 group.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        Me.BackgroundImage = My.Resources.cleaner
        'Hiding other options
        TabControl1.Visible = False
        TabControl2.Visible = False
        List1.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        Button10.Visible = False
        Label6.Visible = False
        Button13.Visible = False
        'Choice visibility
        List1.Visible = True
        MsgBox("This process may take a while, please do not touch your computer when this process is happening", MsgBoxStyle.Exclamation)
        MsgBox("After the cleaner has finished analyzing, you don't need to click on the 'secure delete' button to delete the files. If you want to delete the files manually, then just click on the files in the cleaner box", MsgBoxStyle.Information)
        TextBox2.Text = "do"
        all()
        '__________________________________
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox5.CheckedChanged

    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        CheckBox5.Checked = True
    End Sub

    Private Sub CheckBox26_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox26.CheckedChanged

    End Sub

    Private Sub CheckBox25_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        CheckBox26.Checked = True
    End Sub

    ''' <summary>
    ''' Wipes a folder file by file. It turns off every scan option that all() reads, so a scan
    ''' lists only the files under FolderBrowserDialog1.SelectedPath. Delete_list then shreds them
    ''' one at a time, and each success triggers a rescan that still sees only that folder. The
    ''' folder tree itself is removed last. The options stay off afterwards, so a later cleaner scan
    ''' needs them checked again.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click
        FolderBrowserDialog1.Description = "Delete Folder"
        MsgBox("Please try to refrain from using this function to delete Very large folders from your computer. e.g. Folders that are 500mb to 1gb or more might take hours.", MsgBoxStyle.Exclamation)
        FolderBrowserDialog1.ShowNewFolderButton = False
        ' With MyComputer as the root, the user can pick a folder on any drive.
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.ShowDialog()
        Try
            If MsgBox("WARNING! THIS WILL PERMANANTLY DELETE THE FOLDER: " & FolderBrowserDialog1.SelectedPath & ". Are you sure you want to continue?", MsgBoxStyle.YesNo, "Delete Folder?") = MsgBoxResult.Yes Then
                ' These are exactly the boxes all() tests, one for each option there. A box left
                ' checked would add its matches to List1, and Delete_list would shred them along
                ' with the folder.
                CheckBox1.Checked = False
                CheckBox2.Checked = False


                CheckBox4.Checked = False


                CheckBox5.Checked = False


                CheckBox8.Checked = False
                CheckBox9.Checked = False
                CheckBox10.Checked = False
                CheckBox11.Checked = False
                CheckBox12.Checked = False
                CheckBox13.Checked = False
                CheckBox14.Checked = False
                CheckBox15.Checked = False
                CheckBox16.Checked = False
                CheckBox17.Checked = False

                CheckBox19.Checked = False
                CheckBox20.Checked = False
                CheckBox21.Checked = False
                CheckBox22.Checked = False
                CheckBox23.Checked = False
                CheckBox24.Checked = False

                CheckBox26.Checked = False
                CheckBox27.Checked = False

                CheckBox30.Checked = False
                CheckBox31.Checked = False

                CheckBox34.Checked = False
                CheckBox35.Checked = False

                ' This scan fills List1 with the folder's files through the folder search at the
                ' end of all(), which runs whatever is checked.
                all()

                ' all() has just made Button11 and Button10 visible, and these lines hide them
                ' again so neither can be clicked during the wipe. The same is needed after
                ' Delete_list, because its rescans show them once more.
                Button11.Visible = False
                Button10.Visible = False
                Delete_list()
                Button11.Visible = False
                Button10.Visible = False
                MsgBox("Hyper Delete secure delete Algorithm worked at 42 passes for each file inside the folder, now moving on to final deletion of the folder")
                ' Removes the emptied subfolders and any files left behind. Those files are
                ' deleted without being overwritten. If this call throws, the outer catch reports
                ' the failure.
                My.Computer.FileSystem.DeleteDirectory(FolderBrowserDialog1.SelectedPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
                ' This second call targets the folder the line above already removed. Whether it
                ' succeeds or throws, the same success message shows.
                Try
                    My.Computer.FileSystem.DeleteDirectory(FolderBrowserDialog1.SelectedPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
                    MsgBox("Folder Permanantly Deleted", MsgBoxStyle.Information)
                Catch ex As Exception
                    MsgBox("Folder Permanantly Deleted", MsgBoxStyle.Information)
                End Try
                Button11.Visible = False
                Button10.Visible = False

            Else : MsgBox("Folder Deletion Cancelled")
                FolderBrowserDialog1.SelectedPath = ""
                'Hide Options
                Me.BackgroundImage = My.Resources.menu
                TabControl1.Visible = False
                TabControl2.Visible = False
                List1.Visible = False
                Button1.Visible = False
                Button2.Visible = False
                Button3.Visible = False
                Button4.Visible = False
                Button5.Visible = False
                Button6.Visible = False
                Button7.Visible = False
                Button8.Visible = False
                Button9.Visible = False
                Button11.Visible = False
                Button10.Visible = False
                Label6.Visible = False
                Button13.Visible = False
                List1.Visible = False
                '_______________

            End If
        Catch ex As Exception
            MsgBox("HD Sercure Deletion Failed", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Shreds every file in the current cleaner list after one confirmation. Each deletion rescans
    ''' with the same options, so matching files that appear on disk during the run can be picked up
    ''' and shredded too.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button11.Click
        If MsgBox("WARNING! THIS WILL PERMANANTLY DELETE THE FILES IN THE CLEANER BOX.   Are you sure you want to continue?", MsgBoxStyle.YesNo, "Delete Folder?") = MsgBoxResult.Yes Then

            MsgBox("The Deletion process of all the files in the cleaner box might take a while, so please don't use the computer while this process is happening", MsgBoxStyle.Information)
            Delete_list()
        Else : MsgBox("Deletion Cancelled")
            'Hide Options
            Me.BackgroundImage = My.Resources.menu
            TabControl1.Visible = False
            TabControl2.Visible = False
            List1.Visible = False
            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            Button6.Visible = False
            Button7.Visible = False
            Button8.Visible = False
            Button9.Visible = False
            Button11.Visible = False
            Button10.Visible = False
            Label6.Visible = False
            Button13.Visible = False
            List1.Visible = False
            '_______________

        End If

    End Sub

    Private Sub Panel4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel4.Paint

    End Sub

    ''' <summary>
    ''' Back button shown with the scan results. It does the same reset as the other back buttons
    ''' and hides List1 as well.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button10.Click
        Me.BackgroundImage = My.Resources.menu
        'Hide Options
        TabControl1.Visible = False
        TabControl2.Visible = False
        List1.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button8.Visible = False
        Button9.Visible = False
        Button11.Visible = False
        Button10.Visible = False
        Label6.Visible = False
        Button13.Visible = False
        '_______________


    End Sub

    Private Sub TabPage8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TabPage8.Click

    End Sub
End Class
