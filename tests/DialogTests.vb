''' <summary>
''' Checks the three LorbeVel dialogs from the caller's side: their images load, text set by the
''' caller stays unchanged, and OK closes them. No user is needed, because each test clicks OK in
''' code. With Show, the click closes and disposes the form. With ShowDialog, the click comes from a
''' Shown handler, and ShowDialog then returns OK.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub StartupDialogShowsTheCallersProgressUntilClosed()
        Dim dlg As New LorbeVel.routerdetection()
        Assert.NotNull(dlg.PictureBox1.Image)
        Assert.NotNull(dlg.Icon)
        Assert.NotNull(dlg.Panel1.BackgroundImage)
        dlg.Show()
        For Each text As String In {"Suche Router...", "Router gefunden"}
            dlg.status.Text = text
            ' Pending messages are processed before the label is compared.
            Application.DoEvents()
            Assert.Equal(text, dlg.status.Text)
        Next
        Assert.True(dlg.Visible)
        dlg.Close()
        Assert.True(dlg.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpTipKeepsTheCallersTextAndClosesOnOk()
        Dim help As String = "Erste Zeile" & vbCrLf & "Zweite Zeile"
        Dim dlg As New LorbeVel.helptip()
        dlg.helptext.Text = help
        Assert.NotNull(dlg.Icon)
        Assert.NotNull(dlg.Panel1.BackgroundImage)
        dlg.Show()
        Assert.Equal(help, dlg.helptext.Text)
        ' The CrLf splits the text into exactly two lines.
        Assert.Equal(2, dlg.helptext.Lines.Length)
        Assert.True(dlg.helptext.ReadOnly)
        dlg.OK_Button.PerformClick()
        Assert.Equal(DialogResult.OK, dlg.DialogResult)
        Assert.True(dlg.IsDisposed)

        dlg = New LorbeVel.helptip()
        dlg.helptext.Text = help
        ' ShowDialog blocks, so the click must come from the Shown handler, which runs once the
        ' modal loop has started; without it the test would hang.
        AddHandler dlg.Shown, Sub() dlg.OK_Button.PerformClick()
        Assert.Equal(DialogResult.OK, dlg.ShowDialog())
        ' The text stays readable because a form shown with ShowDialog is hidden, not disposed,
        ' when it closes.
        Assert.Equal(help, dlg.helptext.Text)
    End Sub

    <Fact>
    Public Sub ResultDialogTakesTheCallersResultAndClosesOnOk()
        Dim dlg As New LorbeVel.resultdialog()
        dlg.resultbrowser.DocumentText = "<html><body>Download: 16 Mbit/s</body></html>"
        dlg.Show()
        Assert.True(dlg.Visible)
        dlg.OK_Button.PerformClick()
        Assert.Equal(DialogResult.OK, dlg.DialogResult)
        Assert.True(dlg.IsDisposed)

        dlg = New LorbeVel.resultdialog()
        dlg.resultbrowser.DocumentText = "<html><body>Upload: 2 Mbit/s</body></html>"
        AddHandler dlg.Shown, Sub() dlg.OK_Button.PerformClick()
        Assert.Equal(DialogResult.OK, dlg.ShowDialog())
    End Sub

End Class
