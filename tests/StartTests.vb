Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub LoadFillsSystemLabelsAndNeedsTheInstallFolder()
        Using run As New Session()
            Assert.Equal(My.Computer.Info.OSFullName, run.Form.Label5.Text)
            Assert.Equal(My.Computer.Info.TotalPhysicalMemory & " Bytes RAM", run.Form.Label7.Text)
            ' With the install folder present, only the close-programs notice is expected, not the
            ' reinstall prompt.
            Assert.DoesNotContain("Please Re-Install Uninstall Master on the C:\ Drive", run.Messages)
            Assert.Contains(run.Messages, Function(m) m.StartsWith("Please close all other programs"))
        End Using
        ' installed:=False leaves the install folder missing from the fresh working folder, which
        ' must bring up the reinstall prompt.
        Using run As New Session(installed:=False)
            Assert.Contains("Please Re-Install Uninstall Master on the C:\ Drive", run.Messages)
        End Using
    End Sub
End Class
