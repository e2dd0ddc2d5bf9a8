''' <summary>
''' Tests for the PuntiVicini.Guida form: once shown, its label must hold the full help text and
''' both picture boxes an image, and clicking any of the three controls must open the donation page.
''' The click test puts a stubs folder first on PATH and names a temporary log for the stub browser
''' to record each opened address in. It then raises each control's click and waits up to ten
''' seconds for three log lines.
''' </summary>
Public Class GuidaTests
    Private Const Donazioni As String = "https://www.vallatra.example/OK_BrileZa/donazioni/donazionebrileza.htm"

    <Fact>
    Public Sub ShownGuidaHasHelpTextAndPictures()
        Using g As New PuntiVicini.Guida()
            g.Show()
            Dim text As String = g.Controls("Label1").Text
            Assert.StartsWith("Questo programma analizza un Estratto di mappa", text)
            Assert.EndsWith("impedisce di portare a termine la dematerializzazione.", text)
            Assert.NotNull(CType(g.Controls("PictureBox1"), PictureBox).Image)
            Assert.NotNull(CType(g.Controls("PictureBox2"), PictureBox).Image)
        End Using
    End Sub

    <Fact>
    Public Sub ClicksOpenDonationPageInBrowser()
        Dim log As String = IO.Path.GetTempFileName()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        ' Four levels up from the test output folder; the colon separator follows Unix PATH
        ' syntax.
        Environment.SetEnvironmentVariable("PATH", IO.Path.GetFullPath(IO.Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "stubs")) & ":" & path)
        Environment.SetEnvironmentVariable("PUNTIVICINI_BROWSER_LOG", log)
        Try
            Using g As New PuntiVicini.Guida()
                g.Show()
                ' OnClick is protected on Control, so reflection is the only way to raise a click
                ' without a real mouse event.
                Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                For Each name As String In {"Label1", "PictureBox1", "PictureBox2"}
                    onClick.Invoke(g.Controls(name), {EventArgs.Empty})
                Next
            End Using
            Dim deadline As Date = Date.Now.AddSeconds(10)
            ' The browser may be launched as a separate process, so the log is polled every 100 ms
            ' rather than read once.
            While IO.File.ReadAllLines(log).Length < 3 AndAlso Date.Now < deadline
                Threading.Thread.Sleep(100)
            End While
            Assert.Equal({Donazioni, Donazioni, Donazioni}, IO.File.ReadAllLines(log))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
            IO.File.Delete(log)
        End Try
    End Sub
End Class
