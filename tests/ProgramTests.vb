' Starts NORLAZO.exe under Mono in a fresh folder with the shipped input files, as the README
' does, and answers its message with xdotool; MainForm's key box and conset's work on it are tried
' in this process.
Public Class ProgramTests

    Private Shared ReadOnly Program As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "NORLAZO.exe")

    Private Shared Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each name In {"jewellers.txt", "YEAR.TXT"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name), Path.Combine(folder, name))
        Next
        Return folder
    End Function

    ' Runs xdotool with the given arguments, keeping this thread's windows answering, again while
    ' it fails (a window that closes during its search fails it), for a minute at most.
    Private Shared Sub Xdotool(ByVal arguments As String)
        Dim deadline = DateTime.Now.AddSeconds(60)
        Do
            Using process = System.Diagnostics.Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False})
                Do Until process.WaitForExit(20)
                    Application.DoEvents()
                    If DateTime.Now > deadline Then process.Kill()
                Loop
                If process.ExitCode = 0 Then Return
            End Using
        Loop Until DateTime.Now > deadline
        Assert.Fail("xdotool " & arguments)
    End Sub

    ' Starts the program with SKID, presses Return on its message titled title, and waits for the
    ' program's end. Its exit code is not read: Mono may print a finalizer's trace at the end.
    Private Shared Sub RunProgram(ByVal folder As String, ByVal skid As String, ByVal title As String)
        Dim info As New ProcessStartInfo("mono", """" & Program & """")
        info.WorkingDirectory = folder
        info.UseShellExecute = False
        info.EnvironmentVariables("SKID") = skid
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Using started = System.Diagnostics.Process.Start(info)
            Xdotool("search --sync --name ^" & title & "$ windowfocus --sync key Return")
            Dim ended = started.WaitForExit(30000)
            If Not ended Then started.Kill()
            Assert.True(ended, "the program did not end after its message")
        End Using
    End Sub

    <Fact>
    Public Sub GeneratesTheKey()
        Dim folder = NewFolder()
        File.WriteAllText(Path.Combine(folder, "operator.txt"), "ADMIN")
        RunProgram(folder, "WXYZ9876", "NORLAZO")
        Assert.Equal({Environment.MachineName, "Your License Key (AB1239876)", "WXYZ9876"}, File.ReadAllLines(Path.Combine(folder, "License.txt")))
        Assert.Equal("", File.ReadAllText(Path.Combine(folder, "operator.txt")))
    End Sub

    <Fact>
    Public Sub RefusesAShortSkid()
        Dim folder = NewFolder()
        RunProgram(folder, "XYZ", "S.SolsaTro")
        Assert.False(File.Exists(Path.Combine(folder, "License.txt")))
        Assert.False(File.Exists(Path.Combine(folder, "operator.txt")))
    End Sub

    ' MainForm's Load ends the program, so its key box is typed into on a form of the test's own,
    ' with MainForm's handlers still on it.
    <Fact>
    Public Sub KeyBoxRefusesTyping()
        Dim box = New NORLAZO.MainForm().Controls("TxtLicenseKey")
        box.Text = "Your License Key (AB1239876)"
        Using host As New Form()
            host.Text = "KeyBoxTest"
            host.Controls.Add(box)
            host.Show()
            box.Focus()
            Xdotool("search --sync --name ^KeyBoxTest$ windowfocus --sync type abc")
            Application.DoEvents()
            Assert.Equal("Your License Key (AB1239876)", box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConsetFillsTheMainForm()
        NORLAZO.conset.FrDate = "01/Apr/2026"
        NORLAZO.conset.ToDate = "31/Mar/2027"
        NORLAZO.conset.consett()
        NORLAZO.conset.SKPer.SKPerMision("AB123")
        Assert.Equal(#4/1/2026#, NORLAZO.My.Forms.MainForm.DtpFinancialYearFrDate.Value)
        Assert.Equal(#3/31/2027#, NORLAZO.My.Forms.MainForm.DtpFinancialYearToDate.Value)
        Assert.Equal("License : AB123", NORLAZO.My.Forms.MainForm.lbllicense.Text)
    End Sub
End Class
