' Plays the calling program's part: fills each dialog of LorbeVel and shows it.
Module Program

    ''' <summary>
    ''' Each status string stays on screen for one second, and DoEvents lets the modeless form
    ''' repaint the new label before the thread sleeps.
    ''' </summary>
    Sub Main()
        Dim startup As New LorbeVel.routerdetection()
        startup.Show()
        For Each progress As String In {"Suche Router...", "Router gefunden."}
            startup.status.Text = progress
            Application.DoEvents()
            Threading.Thread.Sleep(1000)
        Next
        ' Closing a form opened with Show also disposes it.
        startup.Close()

        Dim help As New LorbeVel.helptip()
        help.helptext.Text = "Die Messung prüft die Verbindung zum Router." & vbCrLf & "OK schließt diesen Hinweis."
        ' ShowDialog blocks, so the result dialog appears only after the help tip is closed.
        help.ShowDialog()

        Dim result As New LorbeVel.resultdialog()
        result.resultbrowser.DocumentText = "<html><body><h3>Messergebnis</h3><p>Download: 16 Mbit/s<br>Upload: 2 Mbit/s</p></body></html>"
        result.ShowDialog()
    End Sub

End Module
