Imports Mono.Data.Sqlite

Public Class TestElettronicoTest

    ''' <summary>The answer button for the question on screen, chosen right or wrong by the data set.</summary>
    Private Shared Function Risposta(ByVal test As formTest, ByVal giusta As Boolean) As Button
        ' Takes the letter A, B or C from the row whose question text is on screen; if two rows
        ' shared a text, First would pick the earlier one.
        Dim esatta = test.DstDomande1.TBDomande.Cast(Of dstDomande.TBDomandeRow)().First(Function(r) r.Domanda = test.lblDomanda.Text).RispostaEsatta
        Dim pulsanti = New Dictionary(Of String, Button) From {{"A", test.btnRispostaA}, {"B", test.btnRispostaB}, {"C", test.btnRispostaC}}
        ' A wrong answer is the first of A, B, C that is not the right one: a right A gives B, a
        ' right B or C gives A.
        Return If(giusta, pulsanti(esatta), pulsanti.First(Function(p) p.Key <> esatta).Value)
    End Function

    Private Shared Function ApriTest() As formTest
        Avvia().btnTest.PerformClick()
        Return My.MyProject.Forms.formTest
    End Function

    ''' <summary>
    ''' 36 right answers pass and 35 fail, which pins the pass mark at exactly 36.
    ''' </summary>
    <Theory>
    <InlineData(36, "BRAVO,", "HAI SUPERATO L'ESAME!!!")>
    <InlineData(35, "MI DISPIACE,", "NON HAI SUPERATO L'ESAME.")>
    Public Sub SixtyDifferentQuestionsThenThePassMarkIs36(ByVal giuste As Integer, ByVal inizio As String, ByVal fine As String)
        Esegui(Sub()
                   Dim test = ApriTest()
                   Assert.True(test.Visible)
                   Dim domande As New HashSet(Of String)
                   For n = 1 To 60
                       Assert.Equal("Domanda " & n & " di 60", test.lblDomandaCorrente.Text)
                       domande.Add(test.lblDomanda.Text)
                       ' The first giuste questions get the right answer and the rest a wrong one,
                       ' e.g. 36 right then 24 wrong.
                       Risposta(test, n <= giuste).PerformClick()
                   Next
                   ' Sixty distinct texts show that no question came up twice.
                   Assert.Equal(60, domande.Count)
                   Assert.True(test.lblEsito.Visible)
                   Assert.False(test.btnRispostaA.Visible)
                   Assert.StartsWith(inizio, test.lblEsito.Text)
                   Assert.Contains(" " & giuste & " domande su 60,", test.lblEsito.Text)
                   Assert.EndsWith(fine, test.lblEsito.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LearningHighlightsTheRightAnswerOnlyInTheFirstFiveDemoQuestions()
        Esegui(Sub()
                   Dim test = ApriTest()
                   ' With learning on, a wrong answer keeps the question on screen: the right
                   ' button turns LightGreen, all three are disabled and btnAvanti is shown.
                   test.chkLearning.Checked = True
                   For n = 1 To 5
                       Dim giusta = Risposta(test, True)
                       Risposta(test, False).PerformClick()
                       Assert.Equal(Color.LightGreen, giusta.BackColor)
                       Assert.False(test.btnRispostaA.Enabled Or test.btnRispostaB.Enabled Or test.btnRispostaC.Enabled)
                       Assert.Equal("Domanda " & n & " di 60", test.lblDomandaCorrente.Text)
                       ' btnAvanti shows up only once messages are pumped, hence the wait.
                       Attendi(Function() test.btnAvanti.Visible)
                       test.btnAvanti.PerformClick()
                       Assert.Equal("Domanda " & n + 1 & " di 60", test.lblDomandaCorrente.Text)
                       Assert.True(test.btnRispostaA.Enabled And test.btnRispostaB.Enabled And test.btnRispostaC.Enabled)
                       ' Moving on sets the highlight back to Transparent and enables the answer
                       ' buttons again.
                       Assert.Equal(Color.Transparent, giusta.BackColor)
                   Next
                   ' On question 6 learning no longer stops, so a wrong answer moves straight to
                   ' question 7 with no btnAvanti.
                   Risposta(test, False).PerformClick()
                   Assert.Equal("Domanda 7 di 60", test.lblDomandaCorrente.Text)
                   Assert.True(test.btnRispostaA.Enabled)
                   Assert.False(test.btnAvanti.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub EsciReturnsToTheMenuButEndsTheDemoPastTheSixthQuestion()
        Esegui(Sub()
                   Dim menu = Avvia()
                   menu.btnTest.PerformClick()
                   Dim test = My.MyProject.Forms.formTest
                   Assert.False(menu.Visible)
                   Risposta(test, True).PerformClick()
                   ' Leaving early shows no message, disposes formTest and brings the menu back.
                   Assert.Empty(Rispondi(Sub() test.btnExit.PerformClick()))
                   Assert.True(test.IsDisposed)
                   Assert.True(menu.Visible)

                   menu.btnTest.PerformClick()
                   ' The old instance was disposed, so My.Forms hands out a new formTest that
                   ' starts again at question 1.
                   test = My.MyProject.Forms.formTest
                   Assert.Equal("Domanda 1 di 60", test.lblDomandaCorrente.Text)
                   ' Six answers put the test on question 7, past what the demo allows, so Esci
                   ' shows the demo message and the whole program closes.
                   For n = 1 To 6
                       Risposta(test, True).PerformClick()
                   Next
                   Dim messaggi = Rispondi(Sub() test.btnExit.PerformClick())
                   Assert.Equal({"Stai utilizzando una versione demo, non puoi proseguire!!"}, messaggi)
                   Assert.True(menu.IsDisposed)
               End Sub)
    End Sub

    ''' <summary>
    ''' Runs the test from the menu with radioTest.mdb changed by cambia: the one message shown is
    ''' messaggio, and the program closes.
    ''' </summary>
    Private Shared Sub ConDatabase(ByVal cambia As Action(Of String), ByVal messaggio As String)
        Dim database = IO.Path.Combine(Application.StartupPath, "radioTest.mdb")
        Dim copia = database & ".copia"
        ' The copy is put back in Finally, so every case, even a failing one, leaves the next test
        ' the original file.
        IO.File.Copy(database, copia, True)
        Try
            ' Changed before Esegui starts, so the program only ever sees the altered database.
            cambia(database)
            Esegui(Sub()
                       Dim menu = Avvia()
                       Assert.Equal({messaggio}, Rispondi(Sub() menu.btnTest.PerformClick()))
                       Assert.True(menu.IsDisposed)
                   End Sub)
        Finally
            IO.File.Copy(copia, database, True)
            IO.File.Delete(copia)
        End Try
    End Sub

    <Fact>
    Public Sub MissingDatabaseAndTooFewQuestionsAreReported()
        ' With the file gone, Fill throws because FailIfMissing is set, and the program reports it
        ' as not found or corrupt.
        ConDatabase(Sub(database) IO.File.Delete(database), "Database non trovato o corrotto, reinstallare il software.")

        ConDatabase(Sub(database)
                        Using connessione As New SqliteConnection("Data Source=" & database)
                            connessione.Open()
                            ' Keeps 59 rows, one fewer than the 60 questions a test asks.
                            Using comando As New SqliteCommand("DELETE FROM TBDomande WHERE IDDomanda NOT IN (SELECT IDDomanda FROM TBDomande LIMIT @righe)", connessione)
                                comando.Parameters.AddWithValue("@righe", 59)
                                comando.ExecuteNonQuery()
                            End Using
                        End Using
                    End Sub, "Il database non contiene record a sufficienza, reinstallare il software.")
    End Sub
End Class
