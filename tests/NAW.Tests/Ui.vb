Imports System.Reflection

' The windows share one message loop, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user does: clicks and other events go through the
''' controls' own On... methods, and the modal windows that open meanwhile are answered from a
''' timer that ticks inside their message loop.
''' </summary>
Module Ui

    Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal args As EventArgs = Nothing)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(target, New Object() {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Runs act and returns the texts of the message boxes it showed, each answered with OK. Any
    ''' other modal window (a file dialog, the polling window) is handed to answer once.
    ''' </summary>
    Function Modal(ByVal act As Action, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim answered As New List(Of Form)
        Dim tick As New Timer With {.Interval = 100}
        AddHandler tick.Tick,
            Sub()
                For Each window As Form In New ArrayList(Application.OpenForms)
                    Dim text = window.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    If text IsNot Nothing Then
                        texts.Add(CStr(text.GetValue(window)))
                        window.Close()
                    ElseIf window.Modal AndAlso answer IsNot Nothing AndAlso Not answered.Contains(window) Then
                        answered.Add(window)
                        window.BeginInvoke(answer, window)
                    End If
                Next
            End Sub
        tick.Start()
        Try
            act()
            Application.DoEvents()
        Finally
            tick.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Pumps the message loop for the given time.</summary>
    Sub Wait(ByVal milliseconds As Integer)
        Dim until = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Answers a file dialog: types the name and clicks Open.</summary>
    Sub ChooseFile(ByVal dialog As Form, ByVal path As String)
        dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        dialog.Controls.OfType(Of Button)().First(Function(button) button.Text = "Open").PerformClick()
    End Sub

    ''' <summary>Writes an executable script that records the arguments it gets in record.</summary>
    Sub Recorder(ByVal script As String, ByVal record As String)
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "printf '%s' ""$*"" > """ & record & """" & vbLf)
        Process.Start("chmod", "+x """ & script & """").WaitForExit()
    End Sub
End Module
