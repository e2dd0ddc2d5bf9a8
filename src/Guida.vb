Public Class Guida
    ''' <summary>
    ''' Builds the help text when the form loads, in three paragraphs separated by blank lines,
    ''' explaining the check for point pairs less than 10 cm apart in an EMP map extract.
    ''' </summary>
    Private Sub Guida_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Plain assignment, so any text set at design time is replaced; the next two lines append
        ' to it.
        Label1.Text = "Questo programma analizza un Estratto di mappa per uso aggiornamento (in formato EMP) e riscontra le eventuali coppie di punti che distano meno di 10 cm tra loro."
        Label1.Text = Label1.Text & vbCrLf & vbCrLf & "Tali coppie di vertici possono infatti determinare anomalie nella produzione della Proposta di Aggiornamento redatta con il programma Pregeo."
        Label1.Text = Label1.Text & vbCrLf & vbCrLf & "Nel caso in cui siano rilevate coppie di punti con tali caratteristiche sarà quindi necessario richiedere la sostituzione dell'Estratto, segnalando all'Agenzia di riferimento il problema che" & vbCrLf & "impedisce di portare a termine la dematerializzazione."
    End Sub

    ''' <summary>
    ''' This handler, the one for PictureBox1 and the one for Label1 all open the same web page in
    ''' the default browser.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        System.Diagnostics.Process.Start("https://www.vallatra.example/OK_BrileZa/donazioni/donazionebrileza.htm")
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("https://www.vallatra.example/OK_BrileZa/donazioni/donazionebrileza.htm")
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        System.Diagnostics.Process.Start("https://www.vallatra.example/OK_BrileZa/donazioni/donazionebrileza.htm")
    End Sub

End Class
