' Runs each test on a thread of its own, as Windows Forms wants, with a main window shown as
' the program shows it, and collects what the MIDI stand-in was sent.
Module Ui
    Private ReadOnly MidiLog As String = IO.Path.Combine(IO.Path.GetTempPath(), "rd2000-midi-out.log")

    Sub OnUi(body As Action(Of Global.RD2000.Form1))
        Dim failure As Exception = Nothing
        Dim t As New Threading.Thread(
            Sub()
                Dim main As New Global.RD2000.Form1()
                Try
                    main.Show()
                    body(main)
                Catch ex As Exception
                    failure = ex
                Finally
                    main.Close()
                End Try
            End Sub)
        IO.File.WriteAllText(MidiLog, "")
        Environment.SetEnvironmentVariable("MIDI_OUT_LOG", MidiLog)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Function Forms() As Global.RD2000.My.MyProject.MyForms
        Return Global.RD2000.My.MyProject.Forms
    End Function

    Function Sent() As String()
        Return IO.File.ReadAllLines(MidiLog)
    End Function
End Module
