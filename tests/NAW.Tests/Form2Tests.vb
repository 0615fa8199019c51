Imports System.Globalization
Imports System.Text.RegularExpressions
Imports N.A.W

''' <summary>
''' The jobs of the main window, each run through the default instance of Form2 that the
''' program's start makes, on a weather file of the test's own.
''' </summary>
Public Class Form2Tests
    Implements IDisposable

    ' One folder for every test: Mono's file dialog starts in the folder of the last file chosen,
    ' and when that folder is gone it stops on a missing ~/Desktop.
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "naw-tests")
    ''' <summary>
    ''' Every test points the program at this file, kept in the one shared folder.
    ''' </summary>
    Private ReadOnly Weather As String = Path.Combine(Folder, "weather.txt")
    ''' <summary>
    ''' This name is never created in the folder, so setting it gives the program a file name that
    ''' does not exist.
    ''' </summary>
    Private ReadOnly Missing As String = Path.Combine(Folder, "missing.txt")
    Private Form As Form2

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so this runs before every test and
    ''' gives it a fresh folder, clean settings and an empty weather file.
    ''' </summary>
    Public Sub New()
        ' Deleting and recreating keeps the same path, as the comment above requires, while
        ' removing what earlier tests left behind, such as recorder scripts, gdb and ini files.
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Directory.CreateDirectory(Folder)
        File.WriteAllText(Weather, "")
        ' The Last modify box shows the time only to the second. Backdating the file a day means a
        ' write by the program always shows a different time, even when it lands in the same
        ' second the file was made.
        File.SetLastWriteTime(Weather, Now.AddDays(-1))
        ' No saved settings, as at the program's first start: Mono keeps them in a folder of the
        ' test assembly's name, under a folder of the company's.
        Dim local = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        ' When the local application data folder does not exist, the empty array makes the loop do
        ' nothing instead of throwing.
        For Each company In If(Directory.Exists(local), Directory.GetDirectories(local), {})
            ' Only folders whose names start with NAW.Tests are removed, so other programs'
            ' settings under the same company folder stay.
            For Each saved In Directory.GetDirectories(company, "NAW.Tests*")
                Directory.Delete(saved, True)
            Next
        Next
        ' The default instance may still hold values an earlier test read or set, so a new one is
        ' made after the saved files are gone.
        NextStart()
        ' This is set after NextStart so it lands on the new default instance. Tests that want a
        ' missing file overwrite it before Start.
        Global.N.A.W.My.MySettings.Default.FileName = Weather
    End Sub

    ''' <summary>Gives the program new settings, read from the saved file as at its next start.</summary>
    Private Shared Sub NextStart()
        ' Replacing the private shared field defaultInstance with a new MySettings makes the next
        ' use of Default read the saved file again, as a new run of the program would.
        GetType(Global.N.A.W.My.MySettings).GetField("defaultInstance", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).SetValue(Nothing, New Global.N.A.W.My.MySettings())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Form is still Nothing when a test fails before Start. Disposing the default instance
        ' makes the next access through My.Forms build a new Form2.
        If Form IsNot Nothing Then Form.Dispose()
    End Sub

    Private Function Start() As List(Of String)
        ' This is the default instance, the same object the program's own code calls Form2
        ' (WPolling's Form2.Calcola, for one), so the test and the program act on one window.
        Form = Global.N.A.W.My.MyProject.Forms.Form2
        ' Showing inside Modal answers any message box the load raises and returns its text, so an
        ' empty list means a quiet start.
        Return Modal(Sub() Form.Show())
    End Function

    Private Function Click(ByVal button As Control, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        ' OnClick raises Click to the form's handlers. Answer, when given, gets the one file
        ' dialog or other modal window the click opens.
        Return Modal(Sub() Raise(button, "OnClick"), answer)
    End Function

    <Fact>
    Public Sub Start_FillsTheListsAndFields_AndAMissingFileDisablesTheButtonsQuietly()
        Global.N.A.W.My.MySettings.Default.FileName = Missing

        Assert.Empty(Start())

        Assert.True(Form.Visible)
        Assert.Equal({"- Gen - Continental", "- Gen - Desert", "- Gen - Mediterranean", "- Gen - Oceanic", "- Gen - Tropical"},
                     Form.CB_Clima.Items.Cast(Of DataRowView)().Select(Function(row) CStr(row("Clima"))))
        Assert.Equal(12, Form.CB_Mese.Items.Count)
        For Each hours In {Form.CB_OraTestDay, Form.CB_OraPractice1, Form.CB_OraPractice2, Form.CB_OraQualify1, Form.CB_OraQualify2, Form.CB_OraWarmUp, Form.CB_Ora}
            Assert.Equal(Enumerable.Range(1, 24), hours.Items.Cast(Of Integer)())
        Next
        ' These are the first-start defaults, since the constructor cleared every saved setting.
        Assert.Equal({"- Gen - Mediterranean", "June", "11", "9", "94"},
                     {Form.CB_Clima.Text, Form.CB_Mese.Text, Form.CB_Ora.Text, Form.CB_OraTestDay.Text, Form.TB_DurataGara.Text})
        Assert.Equal(Color.Red, Form.TB_FileName.BackColor)
        ' Or over the three flags is False only when all three controls are disabled.
        Assert.False(Form.PB_Calcola.Enabled Or Form.PB_POLLING.Enabled Or Form.CB_Readonly.Enabled)
    End Sub

    <Fact>
    Public Sub Calculate_WritesTheSevenSessions_WithDots_AndReportsApplied()
        ' An Italian culture formats decimals with a comma. The file must still use dots, as the
        ' AmbientTemp pattern and the check for no comma at all require.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        Start()
        ' The box shows the file's last-write time, so it must differ once the file is written.
        Dim before = Form.TB_UtimaModifica.Text

        Assert.Equal({"N.A.W. Applied"}, Click(Form.PB_Calcola))

        Dim written = File.ReadAllText(Weather)
        Assert.StartsWith("Weather" & vbLf & "{" & vbLf & " TestDay" & vbLf & " {" & vbLf & "  Conditions=", written)
        Assert.EndsWith("  }" & vbLf & " }" & vbLf & "}" & vbLf, written)
        ' Lines with exactly one leading space and one word are the session headings, and they
        ' must come in this order.
        Assert.Equal({"TestDay", "Practice1", "Practice2", "Qualify1", "Qualify2", "Warmup", "Race"},
                     Regex.Matches(written, "^ (\w+)$", RegexOptions.Multiline).Cast(Of Match)().Select(Function(session) session.Groups(1).Value))
        ' A 60-minute Practice1 has a Minute entry every 3 minutes up to 60.
        Dim practice1 = written.Substring(written.IndexOf(" Practice1"), written.IndexOf(" Practice2") - written.IndexOf(" Practice1"))
        Assert.Contains("  Minute=60" & vbLf, practice1)
        Assert.DoesNotContain("  Minute=63" & vbLf, practice1)
        ' The optional minus allows a temperature below zero; the rest requires digits on both
        ' sides of a dot.
        Assert.Matches("AmbientTemp=-?\d+\.\d+\n", written)
        Assert.DoesNotContain(",", written)
        Assert.NotEqual(before, Form.TB_UtimaModifica.Text)
    End Sub

    <Fact>
    Public Sub Calculate_TakesTheVariabilityFromTheClimateDraw()
        Start()
        ' The month factor lifts the test day's climate draw above 1000, past every threshold of
        ' the weather/track, so its variability is 10; the tendency draw, below 101, would give 5.
        Dim climate = Form.NawDataDataSet.Clima.FindByClima(Form.CB_Clima.Text)
        ' These changes touch only the tables loaded in this form's dataset. NawData.xml is not
        ' written, so the next test's form loads the file's values again.
        climate("Variabilità 3") = 0 : climate("Variabilità 5") = 101 : climate("Variabilità 7") = 0
        Form.NawDataDataSet.Mesi.FindByMese(Form.CB_Mese.Text)("Moltiplicatore % Aumento Variabilità") = 1000
        ' With a cap of 1 the conditions move at most 0.06 * variability a step: 0.3 at 5, 0.6 at 10.
        For Each tendency As DataRow In Form.NawDataDataSet.Tendenze
            tendency("Condizioni Coefficiente Variabilità Min") = 1 : tendency("Condizioni Coefficiente Variabilità Max") = 1
        Next
        ' A 2000-minute test day gives about 666 three-minute steps, enough room for a step larger
        ' than variability 5 could make.
        Form.TB_DurataTestDay.Text = "2000"

        Click(Form.PB_Calcola)

        Dim written = File.ReadAllText(Weather)
        ' Only the TestDay part, before Practice1, is searched. Entries whose minute is not a
        ' multiple of 3 are dropped, so neighbouring values are one 3-minute step apart.
        Dim conditions = Regex.Matches(written.Substring(0, written.IndexOf(" Practice1")), "Minute=(\d+)\n  \{\n   Conditions=([\d.]+)").Cast(Of Match)() _
            .Where(Function(entry) CInt(entry.Groups(1).Value) Mod 3 = 0).Select(Function(entry) Double.Parse(entry.Groups(2).Value, CultureInfo.InvariantCulture)).ToList()
        ' Zip pairs each value with the one before it. For 1.0, 1.4, 1.2 the changes are 0.4 and
        ' 0.2; any change above 0.31 exceeds the 0.3 cap of variability 5.
        Assert.Contains(conditions.Skip(1).Zip(conditions, Function(after, before) Math.Abs(after - before)), Function(change) change > 0.31)
    End Sub

    <Theory>
    <InlineData("TB_DurataGara", "abc", "Use only numeric digits for times and durations")>
    <InlineData("TB_moltiplicatore", "abc", "Use only numeric digits for times and durations")>
    <InlineData("TB_DurataPractice1", "2001", "Use sensible values for durations and times")>
    <InlineData("CB_Clima", "- Gen - Arctic", "Select a valid weather/track")>
    <InlineData("CB_Mese", "Smarch", "Select a valid month")>
    Public Sub Calculate_StopsOnACheckedMistake_AndLeavesTheFile(ByVal field As String, ByVal value As String, ByVal message As String)
        ' Writing old lets the test see whether the program wrote anything at all.
        File.WriteAllText(Weather, "old")
        Start()
        ' Find searches the whole control tree, so a control inside a panel is found by name too.
        Form.Controls.Find(field, True)(0).Text = value

        ' A list holding only this message means no N.A.W. Applied box followed the check.
        Assert.Equal({message}, Click(Form.PB_Calcola))
        Assert.Equal("old", File.ReadAllText(Weather))
    End Sub

    <Fact>
    Public Sub Calculate_ReportsAMissingFile_AndAFileInUse()
        Start()
        ' The file is deleted after Start, so the form began with a valid file and Calculate is
        ' what meets the missing one.
        File.Delete(Weather)
        Assert.Equal({"File: " & Weather}, Click(Form.PB_Calcola))

        ' FileShare.None holds a handle that refuses other opens, so the program's write fails
        ' while the Using block lasts.
        Using inUse As New FileStream(Weather, FileMode.Create, FileAccess.Write, FileShare.None)
            Assert.Equal({"Weather.txt file is in use. N.A.W. NOT applied."}, Click(Form.PB_Calcola))
        End Using
        ' FileMode.Create left the file empty, and nothing written by the failed Calculate
        ' remains.
        Assert.Equal("", File.ReadAllText(Weather))
    End Sub

    <Fact>
    Public Sub ViewMode_ShowsTheOutput_AndLeavesTheFile()
        File.WriteAllText(Weather, "old")
        Start()
        Click(Form.PM_ChangeMode)
        Assert.Equal(970, Form.Width)
        Assert.False(Form.PB_POLLING.Enabled)

        ' Contains, so any further message box in the same click does not fail the test.
        Assert.Contains("Weather.txt file has been not modified because view mode is active", Click(Form.PB_Calcola))

        Assert.StartsWith("Weather" & vbLf & "{", Form.TB_result.Text)
        ' Lines that are neither empty nor indented are the session headings. This view lists six,
        ' without the Warmup that the written file has.
        Assert.Equal({"TestDay", "Practice1", "Practice2", "Qualify1", "Qualify2", "Race"},
                     Form.RTB_Test.Lines.Where(Function(line) line <> "" AndAlso Not line.StartsWith(" ")))
        Assert.Equal("old", File.ReadAllText(Weather))
        Assert.Equal({"It's not possible to copy data in view mode"}, Modal(Sub() Form.TB_result.SelectAll()))
    End Sub

    <Fact>
    Public Sub Browse_TakesTheChosenWeatherFile()
        ' Starting with a missing file disables the buttons, so finding them enabled afterwards
        ' shows that the browse checked the chosen file again.
        Global.N.A.W.My.MySettings.Default.FileName = Missing
        Start()

        ' ChooseFile runs inside the dialog's own message loop, typing the path and clicking Open.
        ' No message box is expected.
        Assert.Empty(Click(Form.Sfoglia, Sub(dialog) ChooseFile(dialog, Weather)))

        Assert.Equal(Weather, Form.TB_FileName.Text)
        Assert.NotEqual("", Form.TB_UtimaModifica.Text)
        Assert.True(Form.PB_Calcola.Enabled And Form.PB_POLLING.Enabled And Form.CB_Readonly.Enabled)
    End Sub

    <Fact>
    Public Sub LeavingTheFileBox_WithAMissingName_DisablesCalculateAndPolling()
        Start()
        ' Setting Text raises no Leave, so OnLeave is called directly to act as moving the focus
        ' away.
        Form.TB_FileName.Text = Missing

        Assert.Equal({"File: " & Missing}, Modal(Sub() Raise(Form.TB_FileName, "OnLeave")))

        Assert.Equal(Color.Red, Form.TB_FileName.BackColor)
        Assert.False(Form.PB_Calcola.Enabled Or Form.PB_POLLING.Enabled)
    End Sub

    <Fact>
    Public Sub OnlyRead_SetsAndClearsTheAttribute_AndCalculateKeepsIt()
        Start()

        ' Each click toggles the check box: the first sets the read-only attribute and turns
        ' polling off, the second clears it and turns polling back on.
        Click(Form.CB_Readonly)
        Assert.True(File.GetAttributes(Weather).HasFlag(FileAttributes.ReadOnly))
        Assert.False(Form.PB_POLLING.Enabled)

        Assert.Equal({"N.A.W. Applied"}, Click(Form.PB_Calcola))
        Assert.StartsWith("Weather", File.ReadAllText(Weather))
        Assert.True(File.GetAttributes(Weather).HasFlag(FileAttributes.ReadOnly))

        Click(Form.CB_Readonly)
        Assert.False(File.GetAttributes(Weather).HasFlag(FileAttributes.ReadOnly))
        Assert.True(Form.PB_POLLING.Enabled)
    End Sub

    <Fact>
    Public Sub ImportTimes_FromAGdb_FillsTheHourBoxes()
        Dim gdb = Path.Combine(Folder, "track.gdb")
        ' CRLF line ends, and keys written as Name = hh:mm.
        File.WriteAllText(gdb, "TestDayStart = 08:00" & vbCrLf & "Practice1Start = 10:30" & vbCrLf & "Practice2Start = 13:00" & vbCrLf &
                          "Qualify1Start = 12:00" & vbCrLf & "Qualify2Start = 15:00" & vbCrLf & "WarmupStart = 9:30" & vbCrLf & "RaceStart = 14:00" & vbCrLf)
        Start()

        Click(Form.PB_ImportaGDB, Sub(dialog) ChooseFile(dialog, gdb))

        ' Only the hour is taken and kept as written, so 08 stays 08 and 9:30 gives 9.
        Assert.Equal({"08", "10", "13", "12", "15", "9", "14"}, {Form.CB_OraTestDay.Text, Form.CB_OraPractice1.Text, Form.CB_OraPractice2.Text,
                     Form.CB_OraQualify1.Text, Form.CB_OraQualify2.Text, Form.CB_OraWarmUp.Text, Form.CB_Ora.Text})
    End Sub

    <Fact>
    Public Sub ImportTimes_StopsAtTheFirstMissingKey()
        Dim gdb = Path.Combine(Folder, "track.gdb")
        File.WriteAllText(gdb, "TestDayStart = 08:00" & vbCrLf & "Practice1Start = 10:30" & vbCrLf & "Qualify2Start = 15:00" & vbCrLf & "RaceStart = 14:00" & vbCrLf)
        Start()

        Click(Form.PB_ImportaGDB, Sub(dialog) ChooseFile(dialog, gdb))

        ' Practice2Start is missing, so only TestDay and Practice1 are taken. Practice2, Qualify2
        ' and Race keep their defaults of 16, 16 and 11, although Qualify2Start and RaceStart are
        ' in the file.
        Assert.Equal({"08", "10", "16", "16", "11"}, {Form.CB_OraTestDay.Text, Form.CB_OraPractice1.Text, Form.CB_OraPractice2.Text, Form.CB_OraQualify2.Text, Form.CB_Ora.Text})
    End Sub

    <Fact>
    Public Sub ImportDurations_FromDedicatedServerIni_FillsTheDurationBoxes()
        Dim ini = Path.Combine(Folder, "DedicatedServer.ini")
        File.WriteAllText(ini, "[Settings]" & vbCrLf & "SessionPractice1Mins=30" & vbCrLf & "SessionPractice2Mins=40" & vbCrLf & "SessionQualify1Mins=20" & vbCrLf &
                          "SessionQualify2Mins=25" & vbCrLf & "SessionWarmupMins=10" & vbCrLf & "SessionRaceMins=45" & vbCrLf)
        Start()

        Click(Form.PB_ImportaDurate, Sub(dialog) ChooseFile(dialog, ini))

        Assert.Equal({"30", "40", "20", "25", "10", "45"}, {Form.TB_DurataPractice1.Text, Form.TB_DurataPractice2.Text, Form.TB_DurataQualify1.Text,
                     Form.TB_DurataQualify2.Text, Form.TB_DurataWarmup.Text, Form.TB_DurataGara.Text})
    End Sub

    <Fact>
    Public Sub Polling_RewritesTheFileWhenItChanges_AndLogsIt()
        Start()
        ' The polling window is also a default instance, so the test can read its log and later
        ' see whether it is shown.
        Dim polling = Global.N.A.W.My.MyProject.Forms.WPolling
        Dim hidden As Boolean, quiet = "", edited = "", log = ""

        ' The polling window opens modally, so this handler runs inside its message loop, and the
        ' waits there let its timer tick.
        Dim texts = Click(Form.PB_POLLING,
            Sub(window)
                hidden = Not Form.Visible
                Wait(2500)
                ' The file has not changed since Start, so it must still be empty: the timer wrote
                ' nothing while the last-write time matched the shown one.
                quiet = File.ReadAllText(Weather)
                ' This write changes the last-write time, so the next tick finds a mismatch and
                ' calls Form2.Calcola, which rewrites the file during the second wait.
                File.WriteAllText(Weather, "edited")
                Wait(2500)
                edited = File.ReadAllText(Weather)
                log = polling.RTB_Polling.Text
                ' Closing runs the FormClosed handler, which stops the timer and shows Form2 again
                ' in the taskbar, as checked below.
                window.Close()
            End Sub)

        Assert.Empty(texts)
        Assert.True(hidden)
        Assert.Equal("", quiet)
        Assert.StartsWith("Weather" & vbLf & "{", edited)
        Assert.EndsWith("N.A.W. Applied", log)
        Assert.True(Form.Visible And Form.ShowInTaskbar)
        Raise(Form.NotifyIcon1, "OnDoubleClick")
        Assert.True(polling.Visible)
        ' The class's Dispose disposes only Form2, so the polling window is disposed here.
        polling.Dispose()
    End Sub

    <Fact>
    Public Sub ReadMe_OpensTheProgramsReadmeInTheEditor()
        Dim record = Path.Combine(Folder, "notepad.txt")
        ' Folder goes first on PATH, so this recording script is the Notepad.exe that runs when
        ' the form opens the readme.
        Recorder(Path.Combine(Folder, "Notepad.exe"), record)
        Environment.SetEnvironmentVariable("PATH", Folder & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Start()

        Click(Form.PB_README)

        ' The script runs as another process, so the test pumps for two seconds before reading
        ' what it recorded.
        Wait(2000)
        Dim program = Path.GetDirectoryName(GetType(Form2).Assembly.Location)
        ' Backslashes and doubled slashes are collapsed, so the recorded path compares equal to
        ' the readme beside the assembly.
        Assert.Equal(Path.Combine(program, "readme.txt"), File.ReadAllText(record).Trim().Replace("\", "/").Replace("//", "/"))
        Assert.True(File.Exists(Path.Combine(program, "readme.txt")))
    End Sub

    <Fact>
    Public Sub Important_TogglesTheDescriptions_AndALinkOpensInTheBrowser()
        Start()

        Click(Form.PB_ImportanteEng)
        Assert.True(Form.RTextBoxDescriptionEng.Visible And Form.Pict_piccola.Visible)
        ' The second click hides the English description again, so the other description can be
        ' checked without it.
        Click(Form.PB_ImportanteEng)
        Click(Form.PB_Importante)
        Assert.True(Form.RTextBoxDescription.Visible And Form.Pict_piccola.Visible And Not Form.RTextBoxDescriptionEng.Visible)
        Assert.Contains("Calculate", Form.RTextBoxDescription.Text)

        Dim record = Path.Combine(Folder, "browser.txt")
        Recorder(Path.Combine(Folder, "xdg-open"), record)
        Environment.SetEnvironmentVariable("PATH", Folder & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        ' On Unix the Process class in stubs hands the link to xdg-open, so the recorder of that
        ' name in Folder receives the address.
        Raise(Form.RTextBoxDescription, "OnLinkClicked", New LinkClickedEventArgs("http://localhost/naw"))
        Wait(2000)
        Assert.Equal("http://localhost/naw", File.ReadAllText(record).Trim())
    End Sub

    <Fact>
    Public Sub Settings_TheChosenValuesComeBackAtTheNextStart()
        Start()
        Form.CB_Clima.Text = "- Gen - Desert"
        Form.CB_Mese.Text = "March"
        Form.CB_Ora.Text = "15"
        Form.CB_OraQualify1.Text = "7"
        Form.TB_DurataGara.Text = "50"
        ' Save runs the SettingsSaving handler, which sets each value again so untouched defaults
        ' are written as well. The Practice2 and warm-up values, 60 and 11, check this.
        Form.Close()
        Global.N.A.W.My.MySettings.Default.Save()
        ' The in-memory settings are discarded, so the second Start sees only what was saved.
        NextStart()

        Start()

        Assert.Equal({"- Gen - Desert", "March", "15", "7", "50", Weather, "60", "11"},
                     {Form.CB_Clima.Text, Form.CB_Mese.Text, Form.CB_Ora.Text, Form.CB_OraQualify1.Text, Form.TB_DurataGara.Text, Form.TB_FileName.Text,
                      Form.TB_DurataPractice2.Text, Form.CB_OraWarmUp.Text})
    End Sub
End Class
