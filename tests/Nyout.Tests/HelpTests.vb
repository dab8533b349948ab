''' <summary>
''' Checks the log's Clear button and the Help menu's items. Programs the game launches are swapped
''' for a shell script that writes its arguments to a file: MONO_HELP_VIEWER points at it for the
''' rules, and a PATH entry named xdg-open catches the PDF. Recorder must run before the click.
''' Recorded runs after Ui.Run returns and polls, because the launched process runs on its own.
''' Modal boxes are answered with Ui.Answer, whose prepare callback captures their text before the
''' click closes them.
''' </summary>
Public Class HelpTests

    ''' <summary>
    ''' Set by Recorder and read by Recorded, so each test uses one recorder at a time.
    ''' </summary>
    Private ArgsFile As String

    ''' <summary>
    ''' A script that stands in for a program the game starts and writes down its arguments.
    ''' </summary>
    Private Function Recorder(name As String) As String
        ' A fresh folder per call keeps an args file left by an earlier run from satisfying
        ' Recorded.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "nyout-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        ArgsFile = IO.Path.Combine(folder, "args")
        Dim script = IO.Path.Combine(folder, name)
        ' The script writes to args.new and renames it, so the file appears whole. Recorded waits
        ' only for it to exist and could otherwise read it half-written.
        IO.File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$@"" > '" & ArgsFile & ".new' && mv '" & ArgsFile & ".new' '" & ArgsFile & "'" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        Return script
    End Function

    Private Function Recorded() As String
        Dim deadline = Date.Now.AddSeconds(10)
        ' If nothing appears within 10 seconds, ReadAllText throws and the test fails.
        While Not IO.File.Exists(ArgsFile) AndAlso Date.Now < deadline
            Threading.Thread.Sleep(50)
        End While
        Return IO.File.ReadAllText(ArgsFile).Trim()
    End Function

    <Fact>
    Public Sub ClearEmptiesTheLog()
        Ui.Run(
            Sub()
                Dim form = Ui.NewMainForm()
                form.btn_clear.PerformClick()
                Assert.Empty(form.lst_log.Items)
            End Sub)
    End Sub

    <Fact>
    Public Sub GameRulesOpensRulesChmInTheHelpViewer()
        Ui.Run(
            Sub()
                Dim form = Ui.NewMainForm()
                Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Recorder("viewer"))
                form.ToolStripMenuItem2.PerformClick()
            End Sub)
        ' The rules file is expected beside the running program, taken from command-line argument
        ' 0.
        Assert.Equal(IO.Path.Combine(IO.Path.GetDirectoryName(Environment.GetCommandLineArgs(0)), "Rules.chm"), Recorded())
    End Sub

    <Fact>
    Public Sub ThePdfOpensInTheDesktopViewer()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Try
            Ui.Run(
                Sub()
                    Dim form = Ui.NewMainForm()
                    ' Putting the script's folder first makes the game find it before any real
                    ' xdg-open.
                    Environment.SetEnvironmentVariable("PATH", IO.Path.GetDirectoryName(Recorder("xdg-open")) & ":" & path)
                    form.ProfessorFinkelsAgonGameToolStripMenuItem.PerformClick()
                End Sub)
            Assert.Equal(IO.Path.Combine(Global.Nyout.My.MyProject.Application.Info.DirectoryPath, "Nyout.pdf"), Recorded())
        Finally
            ' PATH is process-wide and tests run one after another, so it is restored even when
            ' the test fails.
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub

    <Fact>
    Public Sub AMissingPdfIsReported()
        Dim pdf = IO.Path.Combine(Global.Nyout.My.MyProject.Application.Info.DirectoryPath, "Nyout.pdf")
        Dim caption = ""
        ' The PDF is moved aside so the menu item finds it missing. If it is already absent, Move
        ' throws before the Try.
        IO.File.Move(pdf, pdf & ".away")
        Try
            Ui.Run(
                Sub()
                    Dim form = Ui.NewMainForm()
                    Ui.Answer("OK", Sub(box) caption = box.Text)
                    form.ProfessorFinkelsAgonGameToolStripMenuItem.PerformClick()
                End Sub)
        Finally
            IO.File.Move(pdf & ".away", pdf)
        End Try
        Assert.Equal("The game says:", caption)
    End Sub

    <Fact>
    Public Sub AboutNyoutShowsTitleAndVersionUntilOk()
        ' Kept outside Run so the checks run on the test thread after the box has closed.
        Dim about As frmAbout = Nothing
        Dim title = "", version = ""
        Ui.Run(
            Sub()
                Dim form = Ui.NewMainForm()
                Ui.Answer("OK",
                    Sub(box)
                        about = DirectCast(box, frmAbout)
                        title = about.lbl_title.Text
                        version = about.lbl_version.Text
                    End Sub)
                form.AboutAgonTheQueensGuardsToolStripMenuItem.PerformClick()
            End Sub)
        ' The expected texts come from the same assembly attributes that frmAbout_Load reads.
        Dim info As New ApplicationServices.AssemblyInfo(GetType(frmAbout).Assembly)
        Assert.Equal(info.Title, title)
        Assert.Equal("Version " & info.Version.ToString(), version)
        ' OK hides the box rather than leaving it shown.
        Assert.False(about.Visible)
    End Sub

    <Fact>
    Public Sub AboutFinkelNamesHimUntilOk()
        Dim note As Finkel = Nothing
        Dim text = ""
        Ui.Run(
            Sub()
                Dim form = Ui.NewMainForm()
                Ui.Answer("OK",
                    Sub(box)
                        note = DirectCast(box, Finkel)
                        ' Read in prepare, before OK closes the box.
                        text = note.lbl_finkel.Text
                    End Sub)
                form.ToolStripMenuItem3.PerformClick()
            End Sub)
        Assert.Contains("Irving Finkel", text)
        Assert.False(note.Visible)
    End Sub
End Class
