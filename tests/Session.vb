Imports System.IO
Imports System.Reflection

''' <summary>
''' One run of Form1 in a fresh working folder laid out as the start command lays out run/: the
''' install folder and its 21 HD source files under the names that Form1 uses. A Windows Forms
''' timer answers the modal dialogs: message boxes with OK, Yes/No boxes with Answer, and the
''' file and folder dialogs with OK, the open file dialog holding PickFile.
''' </summary>
Friend Class Session
    Implements IDisposable

    Public Const InstallFolder As String = "C:\Program Files\Uninstall Master X2"
    Public ReadOnly Form As Form1
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes
    Public PickFile As String
    Private WithEvents Clock As New Timer With {.Interval = 20}
    Private ReadOnly OldFolder As String = Environment.CurrentDirectory
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New(Optional ByVal installed As Boolean = True)
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        If installed Then
            Directory.CreateDirectory(InstallFolder)
            For Each source In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Install"))
                File.Copy(source, InstallFolder & "\" & Path.GetFileName(source))
            Next
        End If
        Clock.Start()
        Form = New Form1()
        Form.Show()
    End Sub

    ''' <summary>Writes a file (and its folders) under the working folder; returns its full path.</summary>
    Public Function MakeFile(ByVal name As String) As String
        Dim full = Path.Combine(Folder, name)
        Directory.CreateDirectory(Path.GetDirectoryName(full))
        File.WriteAllText(full, "private data")
        Return full
    End Function

    ''' <summary>Clicks a menu tile as the user does.</summary>
    Public Sub ClickTile(ByVal tile As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tile, {EventArgs.Empty})
    End Sub

    Public Function Listed() As String()
        Return Form.List1.Items.Cast(Of String)().OrderBy(Function(p) p).ToArray()
    End Function

    Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
            Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text Is Nothing Then
                If PickFile IsNot Nothing Then Form.OpenFileDialog1.FileName = PickFile
                dialog.DialogResult = DialogResult.OK
            Else
                Messages.Add(CStr(text.GetValue(dialog)))
                Dim buttons = dialog.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance)
                dialog.DialogResult = If(CType(buttons.GetValue(dialog), MessageBoxButtons) = MessageBoxButtons.YesNo, Answer, DialogResult.OK)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Stop()
        Form.Dispose()
        Environment.CurrentDirectory = OldFolder
        Directory.Delete(Folder, True)
    End Sub
End Class
