''' <summary>
''' The updater's jobs, each through the form VerUP as the program makes it. What ends in End
''' runs in a child process (Driver) in a folder of its own that holds the program and files\.
''' </summary>
Public Class VerUPTests
    ''' <summary>
    ''' Folder of the test assembly; NewPlace copies every file in it, including UPDATE.exe and
    ''' UPDATE.Tests.exe, into each new folder.
    ''' </summary>
    Private Shared ReadOnly Output As String = Path.GetDirectoryName(GetType(VerUPTests).Assembly.Location)
    ''' <summary>
    ''' Read once from a new form's _Text2_ text boxes, so index i here is the same entry that
    ''' NewPlace writes and AssertCopied checks.
    ''' </summary>
    Private Shared ReadOnly Entries As String() = EntryNames()

    <Fact>
    Public Sub StartOpensTheFormThatSaysLabel1ThenLabel2()
        Dim program = StartMono(Path.Combine(Output, "UPDATE.exe"))
        Try
            ' ReadLine blocks until the program writes a line, so the two reads run in a task that
            ' Wait can bound to a minute.
            Dim said = Task.Run(Function() {program.StandardOutput.ReadLine(), program.StandardOutput.ReadLine()})
            Assert.True(said.Wait(60000), "nothing said")
            Using form As New VerUP()
                Assert.Equal({form.Label1.Text, form.Label2.Text}, said.Result)
            End Using
            ' The form stays open after its two lines are said, so the program must still be
            ' running; Kill in Finally ends it whether or not the asserts pass.
            Assert.False(program.HasExited)
        Finally
            program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub CheckingABoxUnchecksTheOthersAndShowsCommand1_UncheckingHidesIt()
        Using form = ShownForm()
            Dim boxes = {form.Check1, form.Check2, form.Check3, form.Check4}
            ' Check1 comes again last, so checking it after Check4 must also uncheck Check4.
            For Each box In {form.Check1, form.Check2, form.Check3, form.Check4, form.Check1}
                box.CheckState = CheckState.Checked
                Assert.Equal({box}, boxes.Where(Function(b) b.Checked))
                Assert.True(form.Command1.Visible)
            Next
            For Each box In boxes
                ' Each box is checked first, so the next line is a real change from checked to
                ' unchecked.
                box.CheckState = CheckState.Checked
                box.CheckState = CheckState.Unchecked
                Assert.False(form.Command1.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Check3ShowsAndSaysTheFolderControls_AnotherBoxHidesThemAndClearsText1()
        Using form = ShownForm()
            Dim folderControls As Control() = {form.Text1, form.Command3, form.Label3, form.Label4}
            For Each other In {form.Check1, form.Check2, form.Check4}
                Dim said As New StringWriter()
                Dim console As TextWriter = System.Console.Out
                ' Console.Out is swapped so the lines written while Check3 is checked can be
                ' captured, and restored in Finally so later output still reaches the console.
                System.Console.SetOut(said)
                Try
                    form.Check3.CheckState = CheckState.Checked
                Finally
                    System.Console.SetOut(console)
                End Try
                Assert.All(folderControls, Sub(c) Assert.True(c.Visible, c.Name))
                ' Carriage returns are removed, so the comparison holds whether lines end in CRLF
                ' or LF; the expected text is Label3, then Label4, one per line.
                Assert.Equal(form.Label3.Text & vbLf & form.Label4.Text & vbLf, said.ToString().Replace(vbCr, ""))
                ' Text1 gets a value first, so the later empty Text1 shows that checking another
                ' box cleared it.
                form.Text1.Text = "D:\BELNOTOR"
                other.CheckState = CheckState.Checked
                Assert.All(folderControls, Sub(c) Assert.False(c.Visible, c.Name))
                Assert.Equal("", form.Text1.Text)
            Next
        End Using
    End Sub

    ''' <summary>Then, as Label4 asks, the file name is deleted from Text1; 参照 again, cancelled, leaves Text1 as it is.</summary>
    <Fact>
    Public Sub Command3PutsTheFileChosenInTheDialogIntoText1_ACancelledDialogLeavesText1()
        Dim chosen = Path.Combine(NewFolder(), "BELNOTOR.EXE")
        File.WriteAllText(chosen, "")
        Using form = ShownForm()
            form.Check3.CheckState = CheckState.Checked
            Dim cancel = False
            ' The timer ticks while the modal dialog runs its own message loop; it stops itself,
            ' so each Start gives exactly one action: fill in the file name and press Open, or
            ' press Cancel.
            Dim person As New Timer With {.Interval = 100}
            AddHandler person.Tick,
                Sub()
                    person.Stop()
                    If cancel Then
                        DialogPart(Of Button)(form.CommonDialog1Open, "cancelButton").PerformClick()
                    Else
                        DialogPart(Of ComboBox)(form.CommonDialog1Open, "fileNameComboBox").Text = chosen
                        DialogPart(Of Button)(form.CommonDialog1Open, "openSaveButton").PerformClick()
                    End If
                End Sub
            person.Start()
            ' PerformClick returns only after the dialog closes, so Text1 is read after the timer
            ' has acted.
            form.Command3.PerformClick()
            Assert.Equal(chosen, form.Text1.Text)

            ' Text1 is changed first, so an unchanged Text1 after cancelling differs from the path
            ' just chosen.
            form.Text1.Text = Path.GetDirectoryName(chosen)
            cancel = True
            person.Start()
            form.Command3.PerformClick()
            Assert.Equal(Path.GetDirectoryName(chosen), form.Text1.Text)
        End Using
    End Sub

    ''' <summary>Check1's preset C:\BELNOTOR\ (the folder C: beside the program here), and Check3's typed folder.</summary>
    <Theory>
    <InlineData("Check1", "C:/BELNOTOR")>
    <InlineData("Check3", "DK")>
    Public Sub Command1CopiesEveryEntryIntoTheChosenFolderAndEnds(ByVal box As String, ByVal folder As String)
        Dim place = NewPlace()
        ' GDATA must exist, because entry 187 is copied into it; Drive passes target as the second
        ' argument, which the driver types into Text1.
        Dim target = Path.Combine(place, folder)
        Directory.CreateDirectory(Path.Combine(target, "GDATA"))
        Dim run = Drive(place, box, target)
        ' Exit code 0 means the program ended itself after the success box; 2 would mean the click
        ' returned.
        Assert.Equal(0, run.ExitCode)
        Assert.Contains("MsgBox: バージョンアップが完了いたしました | Label2: 成功しました。", run.Output)
        AssertCopied(place, target, 0, 213)
    End Sub

    <Fact>
    Public Sub Command1WithoutEntry0OrTargetFolderShowsTheErrorAndCopiesNothing()
        Dim place = NewPlace()
        ' No target folder here, so the error box shows, the click returns with exit code 2, and
        ' the folder is still not made.
        Dim target = Path.Combine(place, "C:", "BELNOTOR")
        Dim failure = "MsgBox: コピー元ファイルが無いか、コピー先フォルダーがありません。 | Label2: ※"
        Dim run = Drive(place, "Check1")
        Assert.Equal(2, run.ExitCode)
        Assert.Contains(failure, run.Output)
        Assert.False(Directory.Exists(target))

        ' Now the folder exists but entry 0 is missing; nothing is copied, so this check runs
        ' before any copy.
        Directory.CreateDirectory(Path.Combine(target, "GDATA"))
        File.Delete(Path.Combine(place, "files", Entries(0)))
        run = Drive(place, "Check1")
        Assert.Equal(2, run.ExitCode)
        Assert.Contains(failure, run.Output)
        Assert.Empty(Directory.GetFiles(target, "*", SearchOption.AllDirectories))
    End Sub

    <Fact>
    Public Sub Command1WithoutGDATAThrowsAtEntry187AfterCopyingTheEntriesBefore()
        Dim place = NewPlace()
        Dim target = Path.Combine(place, "C:", "BELNOTOR")
        Directory.CreateDirectory(target)
        Dim run = Drive(place, "Check1")
        ' Exit code 1 is the unhandled exception ending the child; entries 0 to 186 are already
        ' copied and no box is shown.
        Assert.Equal(1, run.ExitCode)
        Assert.Contains("DirectoryNotFoundException", run.Errors)
        Assert.DoesNotContain("MsgBox", run.Output)
        AssertCopied(place, target, 0, 186)
    End Sub

    <Fact>
    Public Sub Command2EndsAtOnceCopyingNothing()
        Dim place = NewPlace()
        Dim target = Path.Combine(place, "C:", "BELNOTOR")
        Directory.CreateDirectory(Path.Combine(target, "GDATA"))
        Dim run = Drive(place, "Command2")
        ' Command2 ends the program with code 0, with no box and no copy.
        Assert.Equal(0, run.ExitCode)
        Assert.DoesNotContain("MsgBox", run.Output)
        Assert.Empty(Directory.GetFiles(target, "*", SearchOption.AllDirectories))
    End Sub

    ''' <summary>The file names of _Text2_0 … _Text2_213, as the form holds them.</summary>
    Private Shared Function EntryNames() As String()
        Using form As New VerUP()
            ' Controls(name) looks only among the form's direct controls; indices 0 to 213 give
            ' 214 names.
            Return Enumerable.Range(0, 214).Select(Function(i) form.Controls("_Text2_" & i).Text).ToArray()
        End Using
    End Function

    Private Shared Function ShownForm() As VerUP
        Dim form As New VerUP()
        form.Show()
        Return form
    End Function

    Private Shared Function DialogPart(Of T)(ByVal dialog As FileDialog, ByVal name As String) As T
        ' Reads a private field of FileDialog by name through reflection, so the name must match
        ' the field in the runtime's FileDialog.
        Return CType(GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), T)
    End Function

    Private Shared Function NewFolder() As String
        ' The GUID in "N" form gives each call its own folder under the temp path, so tests never
        ' share files.
        Dim folder = Path.Combine(Path.GetTempPath(), "UPDATE.Tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>A folder with the program and the driver, and files\ with each entry, each with its own content.</summary>
    Private Shared Function NewPlace() As String
        Dim place = NewFolder()
        For Each built In Directory.GetFiles(Output)
            File.Copy(built, Path.Combine(place, Path.GetFileName(built)))
        Next
        Directory.CreateDirectory(Path.Combine(place, "files"))
        For i = 0 To 213
            ' Each content holds its index and name, for example "entry 5: " and the name, so a
            ' copy made from the wrong entry fails the comparison.
            File.WriteAllText(Path.Combine(place, "files", Entries(i)), "entry " & i & ": " & Entries(i))
        Next
        Return place
    End Function

    ''' <summary>Entries first … last are in target (187 in GDATA\) with their content; the later ones are not.</summary>
    Private Shared Sub AssertCopied(ByVal place As String, ByVal target As String, ByVal first As Integer, ByVal last As Integer)
        For i = 0 To 213
            ' Path.Combine skips the empty segment, so only entry 187 gets GDATA in its path.
            Dim copy = Path.Combine(target, If(i = 187, "GDATA", ""), Entries(i))
            If i >= first AndAlso i <= last Then
                Assert.Equal(File.ReadAllText(Path.Combine(place, "files", Entries(i))), File.ReadAllText(copy))
            Else
                ' The path is the assert message, so a failure names the file that should not
                ' exist.
                Assert.False(File.Exists(copy), copy)
            End If
        Next
    End Sub

    Private Shared Function StartMono(ByVal program As String, ParamArray args As String()) As Process
        ' Program and arguments are each put in double quotes, so StartMono(p, "Check3", "DK")
        ' runs mono with "p" "Check3" "DK".
        Dim start As New ProcessStartInfo("mono", """" & program & """ " & String.Join(" ", args.Select(Function(a) """" & a & """"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True,
            .StandardOutputEncoding = Text.Encoding.UTF8}
        ' UTF-8 on both sides keeps the Japanese box and label text intact for the Contains
        ' checks.
        start.EnvironmentVariables("LANG") = "C.UTF-8"
        ' Makes Mono resolve the Windows-style paths the program uses, such as backslash
        ' separators and names differing only in case.
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(start)
    End Function

    Private Class Run
        Public ExitCode As Integer
        Public Output As String
        Public Errors As String
    End Class

    Private Shared Function Drive(ByVal place As String, ParamArray args As String()) As Run
        Using driver = StartMono(Path.Combine(place, "UPDATE.Tests.exe"), args)
            ' Standard error is read in the background while standard output is read to its end,
            ' so a full error pipe cannot stall the child.
            Dim errors = driver.StandardError.ReadToEndAsync()
            Dim result As New Run With {.Output = driver.StandardOutput.ReadToEnd(), .Errors = errors.Result}
            ' ReadToEnd returns once output closes, but ExitCode is only valid after WaitForExit.
            driver.WaitForExit()
            result.ExitCode = driver.ExitCode
            Return result
        End Using
    End Function
End Class
