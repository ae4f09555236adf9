' Runs a 60-question multiple-choice quiz drawn at random from an Access database table, either on
' screen or as a printed sheet. formTest_Load fills the dataset, and generaTest uses
' generaDomandeCasuali to pick 60 distinct rows and copy them into the test array. After that,
' either popolaDomanda shows the first question or stampaTest builds the text and prints it. On
' screen, each answer button goes through verifica, which records the result and calls
' avanzamento; in learning mode it first highlights the right answer with evidenzia and waits for
' btnAvanti. After the last question, ricapitola counts the correct answers, and the fields
' caratteriStampati and lunghezzaTesto carry the print position across PrintPage calls.
Imports System.Data.OleDb
Public Class formTest

    ''' <summary>
    ''' Each slot holds one question copied from the dataset, and correttezza records whether the
    ''' user answered it correctly.
    ''' </summary>
    Dim test(59) As domanda 'indici vanno da zero a 59
    ''' <summary>
    ''' domande(c) is the dataset row index chosen for test slot c, filled by generaDomandeCasuali.
    ''' </summary>
    Dim domande(59) As Integer
    Dim domandaCorrente As Integer  'conterrà l'indice della domanda corrente del test (da 0 a 59)
    ''' <summary>
    ''' When True, a wrong answer shows the correct one before the quiz moves on.
    ''' </summary>
    Dim learning As Boolean
    Dim caratteriStampati As Integer 'contatore caratteri della stampa
    Dim lunghezzaTesto As Integer 'lunghezza parametri esaminati dalla stampa del test


    ''' <summary>
    ''' Closing the form, by any route, brings the menu form back.
    ''' </summary>
    Private Sub formTest_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        formMenu.Show()
    End Sub

    ''' <summary>
    ''' Picks 60 distinct row indices by rejection sampling: comparatore marks each index already
    ''' taken with 1, and a repeated draw is thrown away without advancing c. The loop ends only if
    ''' there are at least 60 rows, which generaTest checks before calling.
    ''' </summary>
    Private Sub generaDomandeCasuali(ByVal numeroRecord As Integer)

        Dim c As Integer
        Dim comparatore(numeroRecord) As Integer
        Dim i As Integer
        c = 0

        Randomize()
        While (c < 60)
            ' Rnd() is in [0, 1), so the index runs from 0 to numeroRecord - 1; for example, 200
            ' records and Rnd 0.4237 give row 84.
            i = Int(numeroRecord * Rnd())
            If comparatore(i) <> 1 Then
                comparatore(i) = 1
                domande(c) = i
                c = c + 1
            End If
        End While


    End Sub


    ''' <summary>
    ''' Returns True once the 60 questions are in the test array; a failed load or too few rows
    ''' shows a message and calls Application.Exit instead.
    ''' </summary>
    Private Function generaTest() As Boolean
        Dim c As Integer
        Try
            ' Fill the DataSet.
            Me.OleDbDataAdapter1.Fill(Me.DstDomande1)
        Catch
            MsgBox("Database non trovato o corrotto, reinstallare il software.", MsgBoxStyle.Exclamation, "RadioTest")
            Application.Exit()
            Exit Function
        End Try

        DstDomande1.Merge(DstDomande1)
        Dim numeroRecord As Integer
        numeroRecord = DstDomande1.TBDomande.Count

        ' With fewer than 60 rows, generaDomandeCasuali could never collect 60 distinct indices.
        If numeroRecord < 60 Then
            MsgBox("Il database non contiene record a sufficienza, reinstallare il software.", MsgBoxStyle.Exclamation, "RadioTest")
            Application.Exit()
            Exit Function
        End If

        generaDomandeCasuali(numeroRecord)

        ' correttezza starts False, so a question counts as correct only after verifica sets it.
        For c = 0 To 59
            test(c).correttezza = False
            test(c).rispostaA = Me.DstDomande1.TBDomande(domande(c)).RispostaA
            test(c).rispostaB = Me.DstDomande1.TBDomande(domande(c)).RispostaB
            test(c).rispostaC = Me.DstDomande1.TBDomande(domande(c)).RispostaC
            test(c).rispostaEsatta = Me.DstDomande1.TBDomande(domande(c)).RispostaEsatta
            test(c).testoDomanda = Me.DstDomande1.TBDomande(domande(c)).Domanda
        Next c
        Return True
    End Function


    Private Sub popolaDomanda()
        ' domandaCorrente is zero-based, so the label adds one; index 0 shows "Domanda 1 di 60".
        lblDomandaCorrente.Text = "Domanda " & domandaCorrente + 1 & " di 60"
        lblDomanda.Text = test(domandaCorrente).testoDomanda
        btnRispostaA.Text = test(domandaCorrente).rispostaA
        btnRispostaB.Text = test(domandaCorrente).rispostaB
        btnRispostaC.Text = test(domandaCorrente).rispostaC
    End Sub

    ''' <summary>
    ''' Called with print True to produce a printed test, or False to start the on-screen quiz; in
    ''' both cases the connection string is built first, because generaTest fills through the
    ''' adapter.
    ''' </summary>
    Friend Sub formTest_Load(ByVal print As Boolean)
        Dim percorso As String
        Dim indirizzoConnessione As String

        If demoVersion = False Then
            Me.Text = "  Radio Test v1.0"
        End If

        percorso = Application.StartupPath
        indirizzoConnessione = percorso + "\radioTest.mdb"

        ' The Jet 4.0 provider opens the radioTest.mdb file kept in the application's startup
        ' folder.
        OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + indirizzoConnessione + ";Jet OLEDB:Database Password=<DB_PASSWORD>;"

        If print = True Then
            ' Printing happens only when generaTest returned True.
            If generaTest() Then Call stampaTest()

        Else
            ' The on-screen quiz starts with learning off, at the first question, with all three
            ' answer buttons usable.
            chkLearning.CheckState = CheckState.Unchecked
            domandaCorrente = 0
            Call generaTest()
            btnRispostaA.Enabled = True
            btnRispostaB.Enabled = True
            btnRispostaC.Enabled = True
            Call popolaDomanda()
        End If

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' In demo mode, leaving after question index 5 ends the whole application rather than
        ' returning to the menu.
        If domandaCorrente > 5 And demoVersion = True Then
            MsgBox("Stai utilizzando una versione demo, non puoi proseguire!!", MsgBoxStyle.Exclamation, "Info")
            Application.Exit()
        End If
        Me.Close()
        formMenu.Show()
    End Sub

    Private Sub chkLearning_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLearning.CheckedChanged
        ' The CheckState enum converts to Boolean: Unchecked (0) gives False, and Checked or
        ' Indeterminate give True.
        learning = chkLearning.CheckState
    End Sub

    ''' <summary>
    ''' Disables and grays all three buttons, then colours the correct one green and starts Timer1;
    ''' btnAvanti_Click restores their normal look.
    ''' </summary>
    Private Sub evidenzia(ByVal rispostaEsatta As String)
        'disabilita tutti bottoni poi li ri-attiva ed evidenzia la risposta esatta

        btnRispostaA.Enabled = False
        btnRispostaB.Enabled = False
        btnRispostaC.Enabled = False
        btnRispostaA.ForeColor = System.Drawing.Color.Gray
        btnRispostaB.ForeColor = System.Drawing.Color.Gray
        btnRispostaC.ForeColor = System.Drawing.Color.Gray

        If rispostaEsatta = "A" Then
            btnRispostaA.ForeColor = System.Drawing.Color.Black
            btnRispostaA.BackColor = System.Drawing.Color.LightGreen
        End If

        If rispostaEsatta = "B" Then
            btnRispostaB.ForeColor = System.Drawing.Color.Black
            btnRispostaB.BackColor = System.Drawing.Color.LightGreen
        End If

        If rispostaEsatta = "C" Then
            btnRispostaC.ForeColor = System.Drawing.Color.Black
            btnRispostaC.BackColor = System.Drawing.Color.LightGreen
        End If

        ' btnAvanti appears only on the first tick, so the user has to wait one timer interval
        ' before moving on.
        Timer1.Start()


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Later ticks just set Visible again until btnAvanti_Click stops the timer.
        btnAvanti.Visible = True

    End Sub

    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click

        ' The timer stops, the buttons go back to white text on a transparent background, and then
        ' the quiz advances.
        Timer1.Stop()
        btnAvanti.Visible = False
        btnRispostaA.Enabled = True
        btnRispostaB.Enabled = True
        btnRispostaC.Enabled = True
        btnRispostaA.ForeColor = System.Drawing.Color.White
        btnRispostaA.BackColor = System.Drawing.Color.Transparent
        btnRispostaB.ForeColor = System.Drawing.Color.White
        btnRispostaB.BackColor = System.Drawing.Color.Transparent
        btnRispostaC.ForeColor = System.Drawing.Color.White
        btnRispostaC.BackColor = System.Drawing.Color.Transparent

        Call avanzamento()

    End Sub

    ''' <summary>
    ''' Compares the clicked letter with the stored correct letter. A right answer advances at once.
    ''' A wrong one is marked False and either advances or, in learning mode, waits on the
    ''' highlighted answer.
    ''' </summary>
    Private Sub verifica(ByVal risposta As String)

        If test(domandaCorrente).rispostaEsatta = risposta Then
            test(domandaCorrente).correttezza = True
            Call avanzamento()
        Else
            test(domandaCorrente).correttezza = False

            If learning = True Then

                'se la versione è completa impara sempre dall'errore
                If demoVersion = False Then
                    Call evidenzia(test(domandaCorrente).rispostaEsatta)

                    'se la versione è demo impara solo nelle prime 5 domande
                Else
                    ' Indices 0 to 4 are the first five questions; after those, demo mode advances
                    ' without highlighting.
                    If domandaCorrente < 5 Then
                        Call evidenzia(test(domandaCorrente).rispostaEsatta)
                    Else
                        Call avanzamento()
                    End If
                End If

            Else
                Call avanzamento()
            End If

        End If

    End Sub


    ''' <summary>
    ''' Index 59 is the last question, so from there the quiz goes to the summary instead of
    ''' incrementing past the array.
    ''' </summary>
    Private Sub avanzamento()

        If domandaCorrente < 59 Then
            domandaCorrente += 1
            Call popolaDomanda()

            'se l'utente ha completato l'intero test
        Else
            Call ricapitola()
        End If

    End Sub

    Private Sub btnRispostaA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRispostaA.Click
        Call verifica("A")
    End Sub

    Private Sub btnRispostaB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRispostaB.Click
        Call verifica("B")
    End Sub

    Private Sub btnRispostaC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRispostaC.Click
        Call verifica("C")
    End Sub

    ''' <summary>
    ''' Hides every question control, leaving only lblEsito, then counts how many entries have
    ''' correttezza True.
    ''' </summary>
    Private Sub ricapitola()
        Dim rispostaCorrette As Integer
        rispostaCorrette = 0

        lblEsito.Visible = True
        lblDomandaCorrente.Visible = False
        lblDomanda.Visible = False
        btnRispostaA.Visible = False
        btnRispostaB.Visible = False
        btnRispostaC.Visible = False
        chkLearning.Visible = False
        btnAvanti.Visible = False

        For c = 0 To 59
            If test(c).correttezza = True Then
                rispostaCorrette += 1
            End If
        Next c

        ' The pass mark is 36 of 60, or 60 percent: 36 correct passes and 35 fails.
        If rispostaCorrette >= 36 Then
            lblEsito.Text = "BRAVO," & vbCrLf & "hai risposto correttamente a " & rispostaCorrette & " domande su 60," & vbCrLf & "HAI SUPERATO L'ESAME!!!"
        Else
            lblEsito.Text = "MI DISPIACE," & vbCrLf & "hai risposto correttamente solo a " & rispostaCorrette & " domande su 60," & vbCrLf & "NON HAI SUPERATO L'ESAME."
        End If

    End Sub


    ''' <summary>
    ''' Builds two texts, the questions with their options in rchtDomande and the answer key in
    ''' rchtRisposte, then prints through PrintDocument1 only if the print dialog returns OK.
    ''' </summary>
    Private Sub stampaTest()
        Dim contatore As Integer
        rchtDomande.Text = "RADIO TEST v1.0 - www.sito-autore.example "
        rchtRisposte.Text = "RISPOSTE" + vbCrLf + "--------------------------------------------------------------------" + vbCrLf + vbCrLf
        If demoVersion = True Then
            rchtDomande.Text = rchtDomande.Text + "- Demo Version"
        Else
        End If
        rchtDomande.Text = rchtDomande.Text + vbCrLf + vbCrLf + "Test per l'esame della patente da radioamatore" + vbCrLf + "--------------------------------------------------------------------" + vbCrLf + vbCrLf + vbCrLf + vbCrLf
        For contatore = 0 To 59
            rchtDomande.Text = rchtDomande.Text & contatore + 1 & " - " & test(contatore).testoDomanda + vbCrLf + "--------------------------------------------------------------------" + vbCrLf + "A - " & test(contatore).rispostaA & vbCrLf & "B - " & test(contatore).rispostaB & vbCrLf & "C - " & test(contatore).rispostaC & vbCrLf & vbCrLf & vbCrLf
            ' The answer key lists the stored correct letter for each numbered question.
            rchtRisposte.Text = rchtRisposte.Text + "Domanda " & contatore + 1 & " - " + "risposta esatta: " + test(contatore).rispostaEsatta + vbCrLf + vbCrLf

        Next
        'Then, they can print.
        If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
            ' Print raises PrintPage once for each page until HasMorePages is False.
            PrintDocument1.Print()
        Else : Exit Sub
        End If



    End Sub

    ''' <summary>
    ''' Draws one page of text per call. Demo mode prints only the questions, while the full mode
    ''' adds the answer key after eight blank lines.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim linesFilled As Integer
        Dim charsFitted As Integer
        Dim printFont As New Font("Arial", 13)
        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)
        Dim printText As String
        If demoVersion = True Then
            printText = rchtDomande.Text
        Else
            printText = rchtDomande.Text + vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + rchtRisposte.Text
        End If
        ' The length is recomputed on every page from the same text, so it stays equal to the full
        ' length through one print job.
        lunghezzaTesto = Len(printText)
        Dim rectB As New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
        Dim rect2B As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height)
        fmt.Trimming = StringTrimming.Word
        ' caratteriStampati and lunghezzaTesto are class fields, so the print offset carries over
        ' from one PrintPage call to the next. LineLimit makes charsFitted count only whole lines.
        ' For example, if the first page takes 2000 characters, the second page starts at
        ' Mid(printText, 2001).
        e.Graphics.MeasureString(Mid(printText, caratteriStampati + 1), printFont, rect2B, fmt, charsFitted, linesFilled)
        e.Graphics.DrawString(Mid(printText, caratteriStampati + 1), printFont, Brushes.Black, rectB, fmt)
        If caratteriStampati = lunghezzaTesto Then
            lunghezzaTesto = 0
            caratteriStampati = 0
            charsFitted = 0
            linesFilled = 0
        End If
        caratteriStampati += charsFitted

        ' Another page is requested until the offset reaches the full text length held in
        ' lunghezzaTesto.
        If caratteriStampati < lunghezzaTesto Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' The next print starts again from the beginning of its text.
            caratteriStampati = 0
        End If
        ' The font and format are created anew on each page, so each call disposes its own.
        printFont.Dispose()
        fmt.Dispose()
    End Sub

    Private Sub formTest_Load1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
