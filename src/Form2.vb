' Generates a weather text file from lookup tables and per-session start hours and durations, and
' keeps the form's controls in step with the target file. Calcola reads and validates the inputs,
' then runs two random walks between sessions: one picks a trend code and the other a variability
' class. It calls GeneraWeather once per session in a fixed order, passing the ambient temperature
' forward by reference so that each session starts from the previous one. It then joins the blocks
' into one nested brace text and writes it unless view mode is on. FileCheck runs after load, mode
' changes and writes to refresh the file status, and the two import handlers fill the hour and
' duration boxes by scanning text files for keys.
Imports System.IO
''' <summary>
''' Shared state: the NawDataDataSet tables filled on load are the only lookup source for Calcola
''' and GeneraWeather, and RTB_Test.Visible doubles as the view-mode flag that blocks writing and
''' disables polling.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Calcola and GeneraWeather look rows up in these tables with FindBy calls, so they must
        ' be filled before any calculation runs.
        Me.MesiTableAdapter.Fill(Me.NawDataDataSet.Mesi)
        Me.TendenzeTableAdapter.Fill(Me.NawDataDataSet.Tendenze)
        Me.OreTableAdapter.Fill(Me.NawDataDataSet.Ore)
        Me.ClimaTableAdapter.Fill(Me.NawDataDataSet.Clima)
        Me.ClimaTableAdapter.Fill(Me.NawDataDataSet.Clima)
        ' Restores the last selections from My.Settings. The FormClosing handler writes back only
        ' climate, month and race hour.
        CB_Clima.Text = My.Settings.Clima
        CB_Mese.Text = My.Settings.Mese
        CB_Ora.Text = My.Settings.Ora
        CB_OraTestDay.Text = My.Settings.OraTestDay
        CB_OraPractice1.Text = My.Settings.OraPractice1
        CB_Ora.Text = My.Settings.Ora
        ' Each hour box offers 1 to 24, the same range that chk_num accepts and that
        ' GeneraWeather's hour wrapping assumes.
        For i As Integer = 1 To 24
            CB_OraTestDay.Items.Add(i)
            CB_OraPractice1.Items.Add(i)
            CB_OraPractice2.Items.Add(i)
            CB_OraQualify1.Items.Add(i)
            CB_OraQualify2.Items.Add(i)
            CB_OraWarmUp.Items.Add(i)
            CB_Ora.Items.Add(i)
        Next
        ' Starts in normal mode: the view-mode panes are hidden and the form uses its narrow size,
        ' the same state PM_ChangeMode restores.
        RTB_Test.Visible = False
        TB_result.Visible = False
        Me.Size = New Size(590, 663)
        RTextBoxDescription.Location = New Point(10, 19)
        RTextBoxDescription.Visible = False
        RTextBoxDescriptionEng.Location = New Point(10, 19)
        RTextBoxDescriptionEng.Visible = False

        ' Silent check (no message box) that sets the file box colour, the last-write text and
        ' which buttons are enabled for the saved file name.
        FileCheck(My.Settings.FileName, False)

    End Sub

    Private Sub PB_Calcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_Calcola.Click

        ' "Y" makes Calcola report through message boxes. Any other value routes its messages to
        ' WPolling.RTB_Polling instead.
        Calcola("Y")

    End Sub

    ''' <summary>
    ''' Verbose selects the reporting channel. The result is written to TB_FileName.Text, and
    ''' TB_result always receives the generated text even when nothing is written.
    ''' </summary>
    Sub Calcola(ByVal Verbose As String)
        Randomize()
        Dim TempGara, TempTestDay, TempPract, TempPract2, TempQualify, TempQualify2, TempWarmup As Double
        Dim Warmup As Object
        Dim TestDay, Practice1, Practice2, Qualify1, Qualify2, Race As Object
        Dim FileOutput, FileName, MeseSel As String
        FileName = TB_FileName.Text
        ' A missing file aborts before anything is generated or any attribute changes.
        If Not File.Exists(FileName) Then
            MsgBox("File: " & FileName, MsgBoxStyle.Critical, "File not found")
            Exit Sub
        End If
        ' When the read-only box is ticked, the attribute is cleared first so the StreamWriter
        ' below can overwrite the file. It is set again after a successful write.
        If CB_Readonly.Checked Then
            File.SetAttributes(TB_FileName.Text, FileAttribute.Normal)
        End If

        Dim RTmp, R_Mese, R_Clima As Double
        MeseSel = CB_Mese.Text
        Dim Clima As String
        Clima = CB_Clima.Text
        RTB_Test.Text = ""
        Dim SesOra, OraTestDay, OraPract, OraPract2, OraQualify, OraQualify2, OraWarmUp As String
        SesOra = CB_Ora.Text
        OraTestDay = CB_OraTestDay.Text
        OraPract = CB_OraPractice1.Text
        OraPract2 = CB_OraPractice2.Text
        OraQualify = CB_OraQualify1.Text
        OraQualify2 = CB_OraQualify2.Text
        OraWarmUp = CB_OraWarmUp.Text
        Dim Moltiplicatore As Double

        ' Assigning the Text values to Double variables converts them. Non-numeric text throws and
        ' lands in the Catch, which ends the calculation.
        Try
            Moltiplicatore = TB_moltiplicatore.Text
            TempGara = TB_DurataGara.Text
            TempTestDay = TB_DurataTestDay.Text
            TempPract = TB_DurataPractice1.Text
            TempPract2 = TB_DurataPractice2.Text
            TempQualify = TB_DurataQualify1.Text
            TempQualify2 = TB_DurataQualify2.Text
            TempWarmup = TB_DurataWarmup.Text

            ' All ranges are inclusive: hours 1 to 24, durations 1 to 2000, multiplier 1 to 3. A
            ' single failure stops generation.
            If _
            Not chk_num(OraTestDay, 1, 24) Or Not chk_num(SesOra, 1, 24) Or Not chk_num(OraPract, 1, 24) Or _
            Not chk_num(OraPract2, 1, 24) Or Not chk_num(OraQualify, 1, 24) Or Not chk_num(OraQualify2, 1, 24) _
            Or Not chk_num(OraWarmUp, 1, 24) Or Not chk_num(TempGara, 1, 2000) Or Not chk_num(TempTestDay, 1, 2000) Or Not chk_num(TempPract, 1, 2000) Or _
            Not chk_num(TempPract2, 1, 2000) Or Not chk_num(TempQualify, 1, 2000) Or Not chk_num(TempQualify2, 1, 2000) Or Not chk_num(TempWarmup, 1, 2000) Or Not chk_num(Moltiplicatore, 1, 3) Then
                MsgBox("Use sensible values for durations and times", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Use only numeric digits for times and durations")
            Exit Sub
        End Try

        Dim Recclima As DataRow
        ' FindByClima returns Nothing when no row has that key, which covers free text typed into
        ' the combo box.
        Recclima = NawDataDataSet.Clima.FindByClima(Clima)
        If Recclima Is Nothing Then
            MsgBox("Select a valid weather/track")
            Exit Sub
        End If

        Dim Recmese As DataRow
        Recmese = NawDataDataSet.Mesi.FindByMese(MeseSel)
        If Recmese Is Nothing Then
            MsgBox("Select a valid month")
            Exit Sub
        End If

        Dim ProbMigliora, AltaPressione, BassaPressione, Temporale As Double
        ' The climate row supplies the trend weights (high and low pressure, storm band width,
        ' improvement weight) that drive every trend decision below.
        ProbMigliora = CDbl(Recclima("Probabilità Miglioramento").ToString)
        AltaPressione = CDbl(Recclima("Alta Pressione").ToString)
        BassaPressione = CDbl(Recclima("Bassa Pressione").ToString)
        Temporale = CDbl(Recclima("Temporale").ToString)
        ' R_Mese lies in [1, 101). The pressure weights act as cumulative thresholds. With
        ' AltaPressione 30 and BassaPressione 40, a value of 25 gives trend 1, 55 gives 2 and 80
        ' gives 3.
        R_Mese = (Rnd() * 100) + 1
        Dim Test_Tendenza As Integer
        If R_Mese < AltaPressione Then
            Test_Tendenza = 1
        Else
            If R_Mese < (AltaPressione + BassaPressione) Then
                Test_Tendenza = 2
            Else
                Test_Tendenza = 3
            End If
        End If

        Dim Variabilita3, Variabilita5, Variabilita7, Variabilita10 As Long
        ' The four weights are cumulative thresholds for the variability classes 3, 5, 7 and 10
        ' chosen from R_Clima.
        Variabilita3 = CLng(Recclima("Variabilità 3").ToString)
        Variabilita5 = CLng(Recclima("Variabilità 5").ToString)
        Variabilita7 = CLng(Recclima("Variabilità 7").ToString)
        Variabilita10 = CLng(Recclima("Variabilità10").ToString)

        Dim MeseVariability As Double
        MeseVariability = CDbl(Recmese("Moltiplicatore % Aumento Variabilità").ToString)

        ' The month factor stretches the draw, so a factor above 1 pushes R_Clima toward the
        ' higher classes. With factor 1.5, a draw of 80 becomes 120 and lands in class 10. Only
        ' the later steps clamp R_Clima to 0..100.
        R_Clima = (Rnd() * 100 + 1) * MeseVariability
        Dim R_Variability As Double
        ' Example with weights 40, 30 and 20: R_Clima 35 gives 3, 50 gives 5, 85 gives 7 and 95
        ' gives 10.
        If R_Clima < Variabilita3 Then
            R_Variability = 3
        Else
            If R_Clima < (Variabilita3 + Variabilita5) Then
                R_Variability = 5
            Else
                If R_Clima < (Variabilita3 + Variabilita5 + Variabilita7) Then
                    R_Variability = 7
                Else
                    R_Variability = 10
                End If
            End If
        End If

        ' -1000 is the sentinel that tells GeneraWeather to draw a fresh start temperature. After
        ' the first call it holds the carried-over value.
        Dim AmbientTemp As Double = -1000
        Dim TempAttenua As Double

        ' Warmup is passed ByRef and rebuilt by every GeneraWeather call, so only the value left
        ' by the Race call ends up in the output.
        Warmup = ""
        ' TempAttenua has not been set yet, but GeneraWeather only reads it when AmbientTemp is
        ' not the sentinel, which is never the case on this first call.
        TestDay = GeneraWeather("TestDay", Test_Tendenza, OraTestDay, TempTestDay, R_Variability, Moltiplicatore, 0, Warmup, AmbientTemp, TempAttenua, Recclima, Recmese)
        ' Each session body is wrapped as its name line, the body and a closing brace. The opening
        ' brace comes from GeneraWeather.
        TestDay = " TestDay" & vbLf & TestDay & " }" & vbLf
        ' Attenuated step size: RTmp / ((A + 1) - RTmp / (100 / A)). With A = 10 the divisor is 11
        ' - RTmp / 10, so RTmp 50 gives 8.33, RTmp 90 gives 45 and RTmp 100 gives 100. Most steps
        ' are small and large jumps are rare. TempAttenua keeps this value for the next
        ' GeneraWeather call.
        RTmp = (Rnd() * 100) : TempAttenua = 10 : RTmp = RTmp / ((TempAttenua + 1) - (RTmp / (100 / TempAttenua)))
        ' The step's sign is positive when a draw beats 50, a bar raised by 4 * ProbMigliora while
        ' R_Mese sits in the top Temporale band. For example, with Temporale 10, ProbMigliora 5
        ' and R_Mese 95, the bar is 70, so the walk moves down 70% of the time.
        R_Mese = R_Mese + (RTmp * IIf(((Rnd() * 100) > (50 + (IIf((R_Mese > (100 - Temporale)), 1, 0) * (4 * ProbMigliora)))), 1, -1))
        ' Clamps R_Mese to 0..100 so the trend thresholds above stay meaningful.
        R_Mese = System.Math.Min(System.Math.Max(R_Mese, 0), 100)
        If R_Mese < AltaPressione Then
            Test_Tendenza = 1
        Else
            If R_Mese < (AltaPressione + BassaPressione) Then
                Test_Tendenza = 2
            Else
                Test_Tendenza = 3
            End If
        End If

        RTmp = Rnd() * 100 : TempAttenua = 10 : RTmp = RTmp / ((TempAttenua + 1) - (RTmp / (100 / TempAttenua)))
        ' On this step only, the variability walk is scaled by Moltiplicatore. The later steps
        ' move R_Clima by the attenuated amount alone.
        R_Clima = R_Clima + (RTmp * IIf(((Rnd() * 100) > 50), 1, -1) * Moltiplicatore)
        R_Clima = System.Math.Min(System.Math.Max(R_Clima, 0), 100)
        If R_Clima < Variabilita3 Then
            R_Variability = 3
        Else
            If R_Clima < (Variabilita3 + Variabilita5) Then
                R_Variability = 5
            Else
                If R_Clima < (Variabilita3 + Variabilita5 + Variabilita7) Then
                    R_Variability = 7
                Else
                    R_Variability = 10
                End If
            End If
        End If

        Warmup = ""
        Practice1 = GeneraWeather("Practice1", Test_Tendenza, OraPract, TempPract, R_Variability, Moltiplicatore, 0, Warmup, AmbientTemp, TempAttenua, Recclima, Recmese)
        Practice1 = " Practice1" & vbLf & Practice1 & " }" & vbLf

        ' A = 100 / Moltiplicatore flattens the step. At multiplier 1 the divisor is 101 - RTmp,
        ' so RTmp 50 gives about 0.98 and only draws near 100 move far. A higher multiplier gives
        ' a smaller A and larger typical steps.
        RTmp = Rnd() * 100 : TempAttenua = 100 / Moltiplicatore : RTmp = RTmp / ((TempAttenua + 1) - (RTmp / (100 / TempAttenua)))
        R_Mese = R_Mese + (RTmp * IIf(((Rnd() * 100) > (50 + (IIf((R_Mese > (100 - Temporale)), 1, 0) * (4 * ProbMigliora)))), 1, -1))
        R_Mese = System.Math.Min(System.Math.Max(R_Mese, 0), 100)
        If R_Mese < AltaPressione Then
            Test_Tendenza = 1
        Else
            If R_Mese < (AltaPressione + BassaPressione) Then
                Test_Tendenza = 2
            Else
                Test_Tendenza = 3
            End If
        End If

        RTmp = Rnd() * 100 : TempAttenua = 100 / Moltiplicatore : RTmp = RTmp / ((TempAttenua + 1) - (RTmp / (100 / TempAttenua)))
        R_Clima = R_Clima + (RTmp * IIf(((Rnd() * 100) > 50), 1, -1))
        R_Clima = System.Math.Min(System.Math.Max(R_Clima, 0), 100)
        If R_Clima < Variabilita3 Then
            R_Variability = 3
        Else
            If R_Clima < (Variabilita3 + Variabilita5) Then
                R_Variability = 5
            Else
                If R_Clima < (Variabilita3 + Variabilita5 + Variabilita7) Then
                    R_Variability = 7
                Else
                    R_Variability = 10
                End If
            End If
        End If

        Warmup = ""
        Practice2 = GeneraWeather("Practice2", Test_Tendenza, OraPract2, TempPract2, R_Variability, Moltiplicatore, 0, Warmup, AmbientTemp, TempAttenua, Recclima, Recmese)
        Practice2 = " Practice2" & vbLf & Practice2 & " }" & vbLf

        ' A = 10 / Moltiplicatore. At multiplier 2, A is 5 and the divisor is 6 - RTmp / 20, so
        ' RTmp 50 moves about 14.3.
        RTmp = Rnd() * 100 : TempAttenua = 10 / Moltiplicatore : RTmp = RTmp / ((TempAttenua + 1) - (RTmp / (100 / TempAttenua)))
        R_Mese = R_Mese + (RTmp * IIf(((Rnd() * 100) > (50 + (IIf((R_Mese > (100 - Temporale)), 1, 0) * (4 * ProbMigliora)))), 1, -1))
        R_Mese = System.Math.Min(System.Math.Max(R_Mese, 0), 100)
        If R_Mese < AltaPressione Then
            Test_Tendenza = 1
        Else
            If R_Mese < (AltaPressione + BassaPressione) Then
                Test_Tendenza = 2
            Else
                Test_Tendenza = 3
            End If
        End If

        RTmp = Rnd() * 100 : TempAttenua = 10 / Moltiplicatore : RTmp = RTmp / ((TempAttenua + 1) - (RTmp / (100 / TempAttenua)))
        R_Clima = R_Clima + (RTmp * IIf(((Rnd() * 100) > 50), 1, -1))
        R_Clima = System.Math.Min(System.Math.Max(R_Clima, 0), 100)
        If R_Clima < Variabilita3 Then
            R_Variability = 3
        Else
            If R_Clima < (Variabilita3 + Variabilita5) Then
                R_Variability = 5
            Else
                If R_Clima < (Variabilita3 + Variabilita5 + Variabilita7) Then
                    R_Variability = 7
                Else
                    R_Variability = 10
                End If
            End If
        End If

        Warmup = ""
        Qualify1 = GeneraWeather("Qualify1", Test_Tendenza, OraQualify, TempQualify, R_Variability, Moltiplicatore, 0, Warmup, AmbientTemp, TempAttenua, Recclima, Recmese)
        Qualify1 = " Qualify1" & vbLf & Qualify1 & " }" & vbLf

        RTmp = Rnd() * 100 : TempAttenua = 100 / Moltiplicatore : RTmp = RTmp / ((TempAttenua + 1) - (RTmp / (100 / TempAttenua)))
        R_Mese = R_Mese + (RTmp * IIf(((Rnd() * 100) > (50 + (IIf((R_Mese > (100 - Temporale)), 1, 0) * (4 * ProbMigliora)))), 1, -1))
        R_Mese = System.Math.Min(System.Math.Max(R_Mese, 0), 100)
        If R_Mese < AltaPressione Then
            Test_Tendenza = 1
        Else
            If R_Mese < (AltaPressione + BassaPressione) Then
                Test_Tendenza = 2
            Else
                Test_Tendenza = 3
            End If
        End If

        RTmp = Rnd() * 100 : TempAttenua = 100 / Moltiplicatore : RTmp = RTmp / ((TempAttenua + 1) - (RTmp / (100 / TempAttenua)))
        R_Clima = R_Clima + (RTmp * IIf(((Rnd() * 100) > 50), 1, -1))
        R_Clima = System.Math.Min(System.Math.Max(R_Clima, 0), 100)
        If R_Clima < Variabilita3 Then
            R_Variability = 3
        Else
            If R_Clima < (Variabilita3 + Variabilita5) Then
                R_Variability = 5
            Else
                If R_Clima < (Variabilita3 + Variabilita5 + Variabilita7) Then
                    R_Variability = 7
                Else
                    R_Variability = 10
                End If
            End If
        End If

        Warmup = ""
        Qualify2 = GeneraWeather("Qualify2", Test_Tendenza, OraQualify2, TempQualify2, R_Variability, Moltiplicatore, 0, Warmup, AmbientTemp, TempAttenua, Recclima, Recmese)
        Qualify2 = " Qualify2" & vbLf & Qualify2 & " }" & vbLf


        RTmp = Rnd() * 100 : TempAttenua = 10 / Moltiplicatore : RTmp = RTmp / ((TempAttenua + 1) - (RTmp / (100 / TempAttenua)))
        R_Mese = R_Mese + (RTmp * IIf(((Rnd() * 100) > (50 + (IIf((R_Mese > (100 - Temporale)), 1, 0) * (4 * ProbMigliora)))), 1, -1))
        R_Mese = System.Math.Min(System.Math.Max(R_Mese, 0), 100)

        If R_Mese < AltaPressione Then
            Test_Tendenza = 1
        Else
            If R_Mese < (AltaPressione + BassaPressione) Then
                Test_Tendenza = 2
            Else
                Test_Tendenza = 3
            End If
        End If

        RTmp = Rnd() * 100 : TempAttenua = 10 / Moltiplicatore : RTmp = RTmp / ((TempAttenua + 1) - (RTmp / (100 / TempAttenua)))
        R_Clima = R_Clima + (RTmp * IIf(((Rnd() * 100) > 50), 1, -1))
        R_Clima = System.Math.Min(System.Math.Max(R_Clima, 0), 100)
        If R_Clima < Variabilita3 Then
            R_Variability = 3
        Else
            If R_Clima < (Variabilita3 + Variabilita5) Then
                R_Variability = 5
            Else
                If R_Clima < (Variabilita3 + Variabilita5 + Variabilita7) Then
                    R_Variability = 7
                Else
                    R_Variability = 10
                End If
            End If
        End If
        Warmup = ""
        ' Only the Race call passes a nonzero warm-up duration, so Warmup receives the race's
        ' opening conditions plus the minute entries up to TempWarmup.
        Race = GeneraWeather("Race", Test_Tendenza, SesOra, TempGara, R_Variability, Moltiplicatore, TempWarmup, Warmup, AmbientTemp, TempAttenua, Recclima, Recmese)
        Race = " Race" & vbLf & Race & " }" & vbLf

        Warmup = " Warmup" & vbLf & Warmup & " }" & vbLf

        ' Output order is fixed: TestDay, Practice1, Practice2, Qualify1, Qualify2, Warmup, Race,
        ' all inside one outer Weather brace block.
        FileOutput = "Weather" & vbLf & "{" & vbLf & TestDay & Practice1 & Practice2 & Qualify1 & Qualify2 & Warmup & Race & "}" & vbLf
        TB_result.Text = FileOutput

        ' View mode only previews the result in TB_result and RTB_Test and never touches the file.
        If RTB_Test.Visible Then
            MsgBox("Weather.txt file has been not modified because view mode is active", MsgBoxStyle.Exclamation, "WARNING!")
        Else
            Try
                ' The StreamWriter constructor overwrites the whole file. If the file is locked or
                ' read-only, the error aborts before the attribute is restored or FileCheck runs.
                Using sw As StreamWriter = New StreamWriter(FileName)
                    sw.Write(FileOutput)
                    sw.Close()
                End Using
            Catch ex As Exception
                If Verbose = "Y" Then
                    MsgBox("Weather.txt file is in use. N.A.W. NOT applied.", MsgBoxStyle.Critical, "Error")
                Else
                    WPolling.RTB_Polling.AppendText(vbLf & vbLf & Format(Now(), "dddd, d MMM yyyy ore HH:mm:ss") & vbLf & ex.Message)
                End If
                Exit Sub
            End Try
            If CB_Readonly.Checked Then
                ' Restores the read-only flag that was cleared before the write, keeping the other
                ' attributes.
                File.SetAttributes(TB_FileName.Text, File.GetAttributes(TB_FileName.Text) Or FileAttributes.ReadOnly)
            End If
            ' Refreshes TB_UtimaModifica with the new write time, which the polling branch below
            ' then logs.
            FileCheck(FileName, True)
            Me.Refresh()
            If Verbose = "Y" Then
                MsgBox("N.A.W. Applied", MsgBoxStyle.Information, "Info")
            Else
                WPolling.RTB_Polling.AppendText(vbLf & vbLf & TB_UtimaModifica.Text & vbLf & "N.A.W. Applied")
                WPolling.RTB_Polling.ScrollToCaret()
                WPolling.RTB_Polling.Refresh()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Inclusive range test on the numeric value. For 1 to 24, "24" passes and "0.5" fails. Text
    ''' that CDbl cannot convert throws to the caller.
    ''' </summary>
    Private Function chk_num(par As String, p_from As Integer, p_to As Integer) As Boolean

        Return CDbl(par) >= p_from And CDbl(par) <= p_to
    End Function
    ''' <summary>
    ''' Builds one session block: a header with conditions, wetness and temperatures, then one
    ''' Minute entry every 3 minutes up to Durata. AmbientTemp is read and updated by reference so
    ''' the next session continues from it. TempAttenua is only read, to damp that carry-over step.
    ''' WarmupString is reset to this session's header and gathers the minute entries up to
    ''' duratawarmup. The result omits the closing brace, which Calcola adds.
    ''' </summary>
    Private Function GeneraWeather(ByVal SessionName As String, ByRef R_Tendenza As Double, ByVal Ora As String, ByVal Durata As Double, ByVal Variability As Double, ByVal Moltiplicatore As Double, ByVal duratawarmup As Double, ByRef WarmupString As String, ByRef AmbientTemp As Double, ByRef TempAttenua As Double, ByVal RecClima As DataRow, ByVal RecMesi As DataRow) As String

        Dim Tendenza As DataRow
        ' Calcola only produces codes 1, 2 or 3, so the Tendenze table needs rows for those keys.
        Tendenza = NawDataDataSet.Tendenze.FindByCod(R_Tendenza)

        Dim TempMin As Double
        ' Each bound is the trend's base plus month and climate modifiers, so the session's
        ' temperature band depends on all three rows.
        TempMin = CDbl(Tendenza("Temperature Da").ToString)
        TempMin = TempMin + CDbl(RecMesi("Modificatore Temp Min").ToString)
        TempMin = TempMin + CDbl(RecClima("Modificatore Temp Min").ToString)

        Dim TempMax, VariTemp As Double
        TempMax = CDbl(Tendenza("Temperature a").ToString)
        TempMax = TempMax + CDbl(RecMesi("Modificatore Temp Max").ToString)
        TempMax = TempMax + CDbl(RecClima("Modificatore Temp Max").ToString)
        VariTemp = CDbl(Tendenza("Temperature coefficiente Variazione Massima").ToString)

        Dim CondMin, CondMax, VariCondMin, VarCondMax As Double
        ' The condition bounds take only a month modifier, with no climate term.
        CondMin = CDbl(Tendenza("Condizioni Da").ToString)
        CondMin = CondMin + CDbl(RecMesi("Modificatore Cond Min").ToString)
        CondMax = CDbl(Tendenza("Condizioni a").ToString)
        CondMax = CondMax + CDbl(RecMesi("Modificatore Cond Max").ToString)
        VariCondMin = CDbl(Tendenza("Condizioni Coefficiente Variabilità Min").ToString)
        VarCondMax = CDbl(Tendenza("Condizioni Coefficiente Variabilità Max").ToString)
        ' The per-minute condition volatility is fixed for the session at a random point between
        ' the trend's minimum and maximum coefficients.
        VarCondMax = VariCondMin + ((VarCondMax - VariCondMin) * Rnd())

        Dim AmbientTemp_Attuale, TrackTemp_Attuale, Attua_raw, AmbientTemp_a_Ora, ElapsedMin, deltat_min As Double
        Dim DeltaTemp As Double
        ' First session: a uniform draw within the band. Later sessions move the carried value by
        ' at most 6 degrees, because the attenuated draw lies in 0..100 and is scaled by 6 / 100,
        ' with a random sign.
        If AmbientTemp = -1000 Then
            AmbientTemp = TempMin + (Rnd() * (TempMax - TempMin))
        Else
            Attua_raw = Rnd() * 100
            Attua_raw = (Attua_raw / ((TempAttenua + 1) - (Attua_raw / (100 / TempAttenua))))
            Attua_raw = 6 * (Attua_raw / 100)
            AmbientTemp = AmbientTemp + (Attua_raw * IIf(((Rnd() * 100) > 50), 1, -1))
        End If
        ' The carried value is forced into this session's band, which can snap it to a bound when
        ' the trend changes.
        AmbientTemp = System.Math.Min(TempMax, System.Math.Max(TempMin, AmbientTemp))

        Dim OreRecset As DataRow
        ' Ora is both the table key and, through Ore, the clock hour that advances in fractional
        ' steps inside the loop.
        OreRecset = NawDataDataSet.Ore.FindByOre(Ora)

        Dim SesOra As Integer
        Dim Ore, VarTemp, Min, VarTempNextOra As Double
        Dim Condizioni, Wetness, OffPathWetness_attua, TempDrift, Factor As Double
        Dim SessionString As Object

        SesOra = CInt(Ora)
        VarTemp = OreRecset("Modificatore Temperature").ToString

        Ore = Ora

        Dim SesOraNext As Integer

        Dim OreRecsetNext As DataRow
        ' Hours run 1..24, so the hour after 24 is 1. VarTempNextOra holds the next hour's
        ' temperature modifier and is used to interpolate within the hour.
        If Ore = 24 Then
            SesOraNext = SesOra - 23
        Else
            SesOraNext = SesOra + 1
        End If
        OreRecsetNext = NawDataDataSet.Ore.FindByOre(SesOraNext)
        VarTempNextOra = OreRecsetNext("Modificatore temperature").ToString

        ' Capped at 99, matching the cap applied every minute below.
        Condizioni = System.Math.Min(99, CondMin + (Rnd() * (CondMax - CondMin)))

        ' The hour modifier is damped by conditions. For example, modifier 4 at conditions 50 adds
        ' 2 degrees.
        AmbientTemp_Attuale = AmbientTemp + (VarTemp * ((100 - Condizioni) / 100))
        ' Track offset is the hour row's maximum gap minus conditions / 10, plus 0 to 3 random
        ' degrees. For example, gap 10 at conditions 40 gives +6 to +9.
        TrackTemp_Attuale = AmbientTemp_Attuale + ((OreRecset("Differenza massima tra temperatura ambiente e  Track iniziale").ToString - (Condizioni / 10)) + (Rnd() * 3))

        ' Wetness bands by conditions: below 50 gives 0, 50 to 75 gives 0 to 20, 75 to 85 gives 20
        ' to 60, and 85 or more gives 25 to 100.
        Wetness = IIf(Condizioni < 50, 0, IIf(Condizioni < 75, (Rnd() * 20), IIf(Condizioni < 85, 20 + (Rnd() * 40), 25 + (Rnd() * 75))))
        ' Off-path wetness is on-path wetness plus up to 20, capped at 99, and stays 0 whenever
        ' on-path wetness is 0.
        OffPathWetness_attua = IIf(Condizioni < 50, 0, IIf(Wetness = 0, 0, (System.Math.Max(0, System.Math.Min(99, Wetness + (Rnd() * 20))))))

        ' Round returns a Double that is turned into text using the current culture. Replacing the
        ' first comma with a point keeps a dot decimal separator in the file.
        WarmupString = " {" & vbLf & "  Conditions=" & _
                Replace(Math.Round(Condizioni, 2), ",", ".", 1) & vbLf & "  OnPathWetness=" & _
                Replace(System.Math.Round(Wetness, 2), ",", ".", 1) & vbLf & "  OffPathWetness=" & _
                Replace(System.Math.Round(OffPathWetness_attua, 2), ",", ".", 1) & vbLf & "  AmbientTemp=" & _
                Replace(System.Math.Round(AmbientTemp_Attuale, 2), ",", ".", 1) & vbLf & "  TrackTemp=" & _
                Replace(System.Math.Round(TrackTemp_Attuale, 2), ",", ".", 1) & vbLf

        SessionString = " {" & vbLf & "  Conditions=" & _
        Replace(Math.Round(Condizioni, 2), ",", ".", 1) & vbLf & "  OnPathWetness=" & _
        Replace(System.Math.Round(Wetness, 2), ",", ".", 1) & vbLf & "  OffPathWetness=" & _
        Replace(System.Math.Round(OffPathWetness_attua, 2), ",", ".", 1) & vbLf & "  AmbientTemp=" & _
        Replace(System.Math.Round(AmbientTemp_Attuale, 2), ",", ".", 1) & vbLf & "  TrackTemp=" & _
        Replace(System.Math.Round(TrackTemp_Attuale, 2), ",", ".", 1) & vbLf
        ' Appends the header to the view-mode pane for preview. Calcola clears that pane at the
        ' start of each run.
        RTB_Test.Text = RTB_Test.Text & SessionName & vbLf & SessionString


        ElapsedMin = 0
        ' Fixed 3-minute step. For example, Durata 30 emits minutes 3, 6, ..., 30, which is 10
        ' entries.
        deltat_min = 3
        ' Both walks start from a random point inside their bounds, ±VarCondMax and ±VariTemp.
        Attua_raw = (Rnd() * VarCondMax * 2) - VarCondMax
        TempDrift = (Rnd() * VariTemp * 2) - VariTemp
        Dim Ore_Iniziali As Double
        Ore_Iniziali = Ore
        Dim MinuteString As Object

Loop_Warmup_WeatherFile_Generation:
        ElapsedMin = ElapsedMin + deltat_min
        ' Minutes into the current hour: ElapsedMin 63 gives 63 / 60 = 1.05, and the fraction 0.05
        ' times 60 gives 3.
        Min = (((ElapsedMin / 60) - Fix((ElapsedMin / 60))) * 60)
        ' The exit is tested before the clock advances, so the last entry has ElapsedMin at most
        ' Durata.
        If ElapsedMin > Durata Then GoTo Exit_Warmup_WeatherFile_Generation
        Ore = Ore + (deltat_min / 60)
        ' Each step adds 0.05 hour. Passing 25 folds back so that hour 24 runs into hour 1.
        If Ore >= 25 Then Ore = Ore - 24 'Passaggio alle 24

        ' Adding 3/60 twenty times does not give exactly 1 in binary floating point, so the hour
        ' change is detected with a small tolerance. Ore below Ore_Iniziali has just wrapped past 24.
        If Ore >= Ore_Iniziali + 0.9999 Or Ore < Ore_Iniziali Then 'passaggio tra un ora e l'altra!! 
            ' Moves to the next hour row, wrapping 24 to 1, and reloads this hour's and the next
            ' hour's modifiers used for interpolation.
            Ore_Iniziali = Ore_Iniziali + 1
            If Ore_Iniziali = 25 Then
                Ore_Iniziali = 1
                SesOra = SesOra - 23
            Else
                SesOra = SesOra + 1
            End If
            OreRecset = NawDataDataSet.Ore.FindByOre(SesOra)
            VarTemp = OreRecset("Modificatore Temperature").ToString

            If Ore_Iniziali = 24 Then
                SesOraNext = SesOra - 23
            Else
                SesOraNext = SesOra + 1
            End If
            OreRecsetNext = NawDataDataSet.Ore.FindByOre(SesOraNext)
            VarTempNextOra = OreRecsetNext("Modificatore temperature").ToString
        End If

        ' TempDrift is a random walk bounded to ±VariTemp. Each step is up to ±(VariTemp / 10) *
        ' (Variability / 5) per minute, so VariTemp 10 and Variability 5 allow ±3 per 3-minute
        ' step.
        TempDrift = TempDrift + ((Rnd() * ((VariTemp / 10) * (Variability / 5)) * 2) - ((VariTemp / 10) * (Variability / 5))) * deltat_min
        TempDrift = System.Math.Min(VariTemp, System.Math.Max(-VariTemp, TempDrift))

        ' The condition walk adds a fresh ±VarCondMax draw, clamps the sum, then scales it by
        ' deltat_min / 50 * Variability. For example, a clamped 5 with Variability 5 becomes 1.5.
        ' The scaled value is also the base for the next step.
        Attua_raw = Attua_raw + ((Rnd() * (VarCondMax * 2)) - VarCondMax)
        Attua_raw = System.Math.Min(VarCondMax, System.Math.Max(-VarCondMax, Attua_raw)) / 5 * deltat_min / 10 * Variability

        ' The factor is a quarter of the change plus 0.75 * change * |C - 70| / 10. With change 2
        ' it is 0.5 at C = 70 and 1.25 at C = 65, so movement toward 70 slows near that point.
        Factor = (Attua_raw / 4) + ((((Attua_raw / 4) * 3) * (Math.Abs(Condizioni - 70) / 10)))

        ' The damping applies only to rises between 60 and 70 and to falls between 70 and 80, that
        ' is, to movement toward 70.
        If Condizioni > 60 And Condizioni <= 70 And (Attua_raw > 0) Then
            Attua_raw = Factor
        ElseIf Condizioni > 70 And Condizioni < 80 And (Attua_raw < 0) Then
            Attua_raw = Factor
        End If
        ' Linear interpolation between this hour's and the next hour's modifier. For example, 2
        ' and 4 at minute 30 gives 3, which is then damped by conditions like the header value.
        AmbientTemp_a_Ora = VarTemp + ((VarTempNextOra - VarTemp) * (Min / 60))
        AmbientTemp_a_Ora = AmbientTemp_a_Ora * ((100 - Condizioni) / 100)
        ' A rise in conditions lowers the temperature and TempDrift raises it. The multiplier
        ' factor 1 + 2 * (M - 1) is 1 at M = 1 and 5 at M = 3.
        DeltaTemp = ((-(Attua_raw / 10) + (TempDrift / 15)) / 5) * deltat_min * (1 + ((Moltiplicatore - 1) * 2))
        AmbientTemp = AmbientTemp + DeltaTemp
        ' The walking base temperature stays inside the session band. The hourly modifier is added
        ' only when printing.
        AmbientTemp = System.Math.Min(TempMax, System.Math.Max(TempMin, AmbientTemp))

        ' When this step would carry conditions across 70, an extra entry is written one minute
        ' earlier with 69.9 or 70.1. The crossing test uses the unscaled change, before the
        ' multiplier below.
        If Condizioni < 70 And System.Math.Min(99, System.Math.Max(0, Condizioni + Attua_raw)) > 70 Then
            MinuteString = "  Minute=" & Math.Round((ElapsedMin - 1), 2) & vbLf _
                & "  {" & vbLf & "   Conditions=69.9" & vbLf _
                & "   AmbientTemp=" & _
                Replace(Math.Round(AmbientTemp + AmbientTemp_a_Ora, 2), ",", ".", 1) & vbLf & "  }" & vbLf

        Else
            If Condizioni > 70 And System.Math.Min(99, System.Math.Max(0, Condizioni + Attua_raw)) < 70 Then
                MinuteString = "  Minute=" & Math.Round((ElapsedMin - 1), 2) & vbLf _
                    & "  {" & vbLf & "   Conditions=70.1" & vbLf _
                    & "   AmbientTemp=" & _
                    Replace(Math.Round(AmbientTemp + AmbientTemp_a_Ora, 2), ",", ".", 1) & vbLf & "  }" & vbLf
            Else
                MinuteString = ""
            End If

        End If
        ' Moltiplicatore raises the applied change by half per unit above 1, so 3 doubles it. The
        ' result is clamped to 0..99.
        Condizioni = System.Math.Min(99, System.Math.Max(0, Condizioni + Attua_raw * (1 + (0.5 * (Moltiplicatore - 1)))))
        MinuteString = MinuteString & "  Minute=" & Math.Round(ElapsedMin, 2) & vbLf & "  {" & vbLf & _
        "   Conditions=" & Replace(Math.Round(Condizioni, 2), ",", ".", 1) & vbLf & _
        "   AmbientTemp=" & Replace(Math.Round(AmbientTemp + AmbientTemp_a_Ora, 2), ",", ".", 1) & vbLf & "  }" & vbLf

        ' For non-race sessions duratawarmup is 0 and the first step is minute 3, so no minute
        ' entries are added here.
        If ElapsedMin <= duratawarmup Then
            WarmupString = WarmupString & MinuteString
        End If

        SessionString = SessionString & MinuteString
        GoTo Loop_Warmup_WeatherFile_Generation
Exit_Warmup_WeatherFile_Generation:

        ' Carries no closing brace. Calcola appends it together with the session name line.
        Return SessionString
    End Function

    ''' <summary>
    ''' These values are written to My.Settings and restored in Form2_Load.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        My.Settings.Clima = CB_Clima.Text
        My.Settings.Mese = CB_Mese.Text
        My.Settings.Ora = CB_Ora.Text
    End Sub


    ''' <summary>
    ''' In view mode, selecting text in the result box triggers the warning.
    ''' </summary>
    Private Sub TB_result_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_result.SelectionChanged
        If TB_result.SelectionLength > 0 Then MsgBox("It's not possible to copy data in view mode")
    End Sub

    Private Sub CB_Readonly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Readonly.Click

        ' Sets or clears the file's read-only attribute to match the box, then refreshes the
        ' status silently. Clearing uses Normal, which also drops any other attributes.
        If CB_Readonly.Checked Then
            System.IO.File.SetAttributes(TB_FileName.Text, System.IO.File.GetAttributes(TB_FileName.Text) Or FileAttributes.ReadOnly)
        Else
            System.IO.File.SetAttributes(TB_FileName.Text, FileAttribute.Normal)
        End If
        FileCheck(TB_FileName.Text, False)
    End Sub

    Private Sub TB_FileName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_FileName.Leave
        ' Checking on leave, with a message, turns the box red and disables calculate and polling
        ' as soon as an invalid path is typed.
        FileCheck(TB_FileName.Text, True)
    End Sub

    Private Sub PB_README_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_README.Click
        Try
            Dim readme As String
            ' Shell runs Notepad with the readme from the application folder. The catch handles
            ' only ArgumentException.
            readme = "Notepad.exe " & My.Application.Info.DirectoryPath & "\readme.txt"
            Shell(readme, AppWinStyle.NormalFocus)

        Catch Ex As ArgumentException
            MsgBox("Readme not found.")
        End Try
    End Sub

    Private Sub Sfoglia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sfoglia.Click
        Dim FileDialog As New OpenFileDialog
        FileDialog.FileName = TB_FileName.Text
        FileDialog.InitialDirectory = TB_FileName.Text
        FileDialog.Filter = "Weather Text files (weather*.txt)|weather*.txt"
        If FileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The chosen file is adopted only if it exists. FileCheck also refreshes the status
            ' controls for it.
            If FileCheck(FileDialog.FileName, True) Then TB_FileName.Text = FileDialog.FileName
        End If
    End Sub

    Private Sub PB_ImportaGDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_ImportaGDB.Click

        Dim FileDialog As New OpenFileDialog
        FileDialog.Filter = "Track GDB files (*.gdb)|*.gdb"
        If FileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim FileName, p_res As String
            Dim cont, val_a As Integer
            FileName = FileDialog.FileName
            ' The whole file is read into one string and searched with 1-based InStr and Mid.
            Using objReader As StreamReader = System.IO.File.OpenText(FileName)
                p_res = objReader.ReadToEnd
                objReader.Close()
            End Using

            ' For each key, the hour is the trimmed text between the first "=" after the key and
            ' the next ":". For "RaceStart = 14:00" that gives "14". Each key's first occurrence
            ' from the top of the file is used.
            cont = InStr(1, p_res, "TestDayStart")
            If cont > 0 Then
                cont = InStr(cont, p_res, "=")
                cont = cont + 1
                val_a = InStr(cont, p_res, ":")
            Else
                p_res = 1
                ' A missing key jumps past all remaining keys. Boxes already filled keep their new
                ' values and later ones keep their old ones.
                GoTo end_line_TestDayStart_not_found
            End If
            CB_OraTestDay.Text = Trim(Mid(p_res, cont, val_a - cont))


            cont = InStr(1, p_res, "Practice1Start")
            If cont > 0 Then
                cont = InStr(cont, p_res, "=")
                cont = cont + 1
                val_a = InStr(cont, p_res, ":")
            Else
                p_res = 1
                GoTo end_line_Practice1Start_not_found
            End If
            CB_OraPractice1.Text = Trim(Mid(p_res, cont, val_a - cont))

            cont = InStr(1, p_res, "Practice2Start")
            If cont > 0 Then
                cont = InStr(cont, p_res, "=")
                cont = cont + 1
                val_a = InStr(cont, p_res, ":")
            Else
                p_res = 1
                GoTo end_line_Practice2Start_not_found
            End If
            CB_OraPractice2.Text = Trim(Mid(p_res, cont, val_a - cont))

            cont = InStr(1, p_res, "Qualify1Start")
            If cont > 0 Then
                cont = InStr(cont, p_res, "=")
                cont = cont + 1
                val_a = InStr(cont, p_res, ":")
            Else
                p_res = 1
                GoTo end_line_Qualify1Start_not_found
            End If
            CB_OraQualify1.Text = Trim(Mid(p_res, cont, val_a - cont))

            cont = InStr(1, p_res, "Qualify2Start")
            If cont > 0 Then
                cont = InStr(cont, p_res, "=")
                cont = cont + 1
                val_a = InStr(cont, p_res, ":")
            Else
                p_res = 1
                GoTo end_line_Qualify2Start_not_found
            End If
            CB_OraQualify2.Text = Trim(Mid(p_res, cont, val_a - cont))


            cont = InStr(1, p_res, "WarmupStart")
            If cont > 0 Then
                cont = InStr(cont, p_res, "=")
                cont = cont + 1
                val_a = InStr(cont, p_res, ":")
            Else
                p_res = 1
                GoTo end_line_WarmupStart_not_found
            End If
            CB_OraWarmUp.Text = Trim(Mid(p_res, cont, val_a - cont))

            cont = InStr(1, p_res, "RaceStart")
            If cont > 0 Then
                cont = InStr(cont, p_res, "=")
                cont = cont + 1
                val_a = InStr(cont, p_res, ":")
            Else
                p_res = 1
                GoTo end_line_RaceStart_not_found
            End If
            CB_Ora.Text = Trim(Mid(p_res, cont, val_a - cont))

        End If
end_line_TestDayStart_not_found:
end_line_Practice1Start_not_found:
end_line_Practice2Start_not_found:
end_line_Qualify1Start_not_found:
end_line_Qualify2Start_not_found:
end_line_WarmupStart_not_found:
end_line_RaceStart_not_found:
    End Sub

    ''' <summary>
    ''' Toggles view mode. Entering it clears and shows the preview panes and widens the form.
    ''' Leaving it hides them and restores the narrow size.
    ''' </summary>
    Private Sub PM_ChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM_ChangeMode.Click
        If RTB_Test.Visible Then
            RTB_Test.Visible = False
            TB_result.Visible = False
            Me.Size = New Size(590, 663)
        Else
            RTB_Test.Text = ""
            TB_result.Text = ""
            RTB_Test.Visible = True
            TB_result.Visible = True
            Me.Size = New Size(970, 663)
        End If
        ' Re-evaluates the polling button, which FileCheck disables while view mode is on.
        FileCheck(TB_FileName.Text, False)
    End Sub
    ''' <summary>
    ''' Returns whether the file exists and sets the dependent controls to match. When it is
    ''' missing, calculate, polling and the read-only box are disabled and the path shows white on
    ''' red.
    ''' </summary>
    Private Function FileCheck(ByVal FileName As String, ByVal verbose As Boolean) As Boolean
        If Not File.Exists(FileName) Then
            If verbose Then MsgBox("File: " & FileName, MsgBoxStyle.Critical, "File not found")
            CB_Readonly.Enabled = False
            PB_Calcola.Enabled = False
            PB_POLLING.Enabled = False
            TB_UtimaModifica.Text = ""
            TB_FileName.BackColor = Color.Red
            TB_FileName.ForeColor = Color.White
            Return False
        Else
            Dim UtimaModifica As DateTime
            UtimaModifica = System.IO.File.GetLastWriteTime(FileName)
            ' Shows the file's last write time. Calcola later copies this text into the polling
            ' log.
            TB_UtimaModifica.Text = Format(UtimaModifica, "dddd, d MMM yyyy ore HH:mm:ss")

            ' Polling is enabled only when the file is writable and view mode is off.
            If (File.GetAttributes(FileName) And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
                CB_Readonly.Checked = True
                PB_POLLING.Enabled = False
            Else
                CB_Readonly.Checked = False
                If RTB_Test.Visible Then
                    PB_POLLING.Enabled = False
                Else
                    PB_POLLING.Enabled = True
                End If

            End If
            CB_Readonly.Enabled = True
            PB_Calcola.Enabled = True
            TB_FileName.BackColor = Color.White
            TB_FileName.ForeColor = Color.Black
            Return True
        End If
    End Function

    ''' <summary>
    ''' Same warning as for the result box, for the preview pane.
    ''' </summary>
    Private Sub RTB_Test_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RTB_Test.SelectionChanged
        If RTB_Test.SelectionLength > 0 Then MsgBox("It's not possible to copy data in view mode.")
    End Sub

    ''' <summary>
    ''' Each button toggles its own description box and the shared picture, so opening both boxes
    ''' toggles the picture twice.
    ''' </summary>
    Private Sub PB_Importante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_Importante.Click
        RTextBoxDescription.Visible = Not RTextBoxDescription.Visible
        Pict_piccola.Visible = Not Pict_piccola.Visible
    End Sub
    Private Sub RTextBoxDescription_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles RTextBoxDescription.LinkClicked, RTextBoxDescriptionEng.LinkClicked
        ' Process.Start hands the clicked link text to the shell, so the default handler opens it.
        Process.Start(e.LinkText)

    End Sub

    Private Sub PB_ImportaDurate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_ImportaDurate.Click
        Dim FileDialog As New OpenFileDialog
        FileDialog.Filter = "Dedicated Server INI files (DedicatedServer.ini)|DedicatedServer.ini"
        If FileDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim FileName, p_res As String
            Dim cont, val_a As Integer
            FileName = FileDialog.FileName
            Using objReader As StreamReader = System.IO.File.OpenText(FileName)
                p_res = objReader.ReadToEnd
                objReader.Close()
            End Using

            ' Each duration is the trimmed text from just after "=" to the character before the
            ' next line feed. For "SessionRaceMins=45" followed by CR LF, val_a points at the CR
            ' and Mid takes 2 characters, giving "45".
            cont = InStr(1, p_res, "SessionPractice1Mins")
            If cont > 0 Then
                cont = InStr(cont, p_res, "=")
                cont = cont + 1
                val_a = InStr(cont, p_res, Chr(10)) - 1
            Else
                p_res = 1
                ' As in the GDB import, a missing key stops filling the remaining duration boxes.
                GoTo end_line_SessionPractice1Mins_not_found
            End If
            TB_DurataPractice1.Text = Trim(Mid(p_res, cont, val_a - cont))


            cont = InStr(1, p_res, "SessionPractice2Mins")
            If cont > 0 Then
                cont = InStr(cont, p_res, "=")
                cont = cont + 1
                val_a = InStr(cont, p_res, Chr(10)) - 1
            Else
                p_res = 1
                GoTo end_line_SessionPractice2Mins_not_found
            End If
            TB_DurataPractice2.Text = Trim(Mid(p_res, cont, val_a - cont))

            cont = InStr(1, p_res, "SessionQualify1Mins")
            If cont > 0 Then
                cont = InStr(cont, p_res, "=")
                cont = cont + 1
                val_a = InStr(cont, p_res, Chr(10)) - 1
            Else
                p_res = 1
                GoTo end_line_SessionQualify1Mins_not_found
            End If
            TB_DurataQualify1.Text = Trim(Mid(p_res, cont, val_a - cont))

            cont = InStr(1, p_res, "SessionQualify2Mins")
            If cont > 0 Then
                cont = InStr(cont, p_res, "=")
                cont = cont + 1
                val_a = InStr(cont, p_res, Chr(10)) - 1
            Else
                p_res = 1
                GoTo end_line_SessionQualify2Mins_not_found
            End If
            TB_DurataQualify2.Text = Trim(Mid(p_res, cont, val_a - cont))

            cont = InStr(1, p_res, "SessionWarmupMins")
            If cont > 0 Then
                cont = InStr(cont, p_res, "=")
                cont = cont + 1
                val_a = InStr(cont, p_res, Chr(10)) - 1
            Else
                p_res = 1
                GoTo end_line_SessionWarmupMins_not_found
            End If
            TB_DurataWarmup.Text = Trim(Mid(p_res, cont, val_a - cont))

            cont = InStr(1, p_res, "SessionRaceMins")
            If cont > 0 Then
                cont = InStr(cont, p_res, "=")
                cont = cont + 1
                val_a = InStr(cont, p_res, Chr(10)) - 1
            Else
                p_res = 1
                GoTo end_line_SessionRaceMins_not_found
            End If
            TB_DurataGara.Text = Trim(Mid(p_res, cont, val_a - cont))

        End If
end_line_SessionPractice1Mins_not_found:
end_line_SessionPractice2Mins_not_found:
end_line_SessionQualify1Mins_not_found:
end_line_SessionQualify2Mins_not_found:
end_line_SessionWarmupMins_not_found:
end_line_SessionRaceMins_not_found:
    End Sub

    Private Sub PB_POLLING_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_POLLING.Click
        ' Starts WPolling's timer and hides this form behind the tray icon. ShowDialog then blocks
        ' this handler until WPolling closes.
        WPolling.Timer.Start()
        WPolling.RTB_Polling.Text = "Every time the file will be modified NAW will generate a new WEATHER.TXT" & vbLf & vbLf & "Polling started..."
        Me.ShowInTaskbar = False
        Me.NotifyIcon1.Visible = True
        Me.Hide()
        WPolling.ShowDialog()

    End Sub

    Private Sub PB_ImportanteEng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_ImportanteEng.Click
        RTextBoxDescriptionEng.Visible = Not RTextBoxDescriptionEng.Visible
        Pict_piccola.Visible = Not Pict_piccola.Visible
    End Sub

    Private Sub NotifyIcon1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        ' Brings WPolling back into view while this form stays hidden.
        WPolling.Show()
    End Sub
End Class
