Imports System.Drawing.Printing

Public Class StampaTest

    ''' <summary>
    ''' Stampa Test from the menu, OK in the print dialog, pages kept in memory; returns the page
    ''' count and the length of the text that PrintPage laid out.
    ''' </summary>
    Private Shared Function Stampa(ByVal menu As formMenu, ByVal test As formTest) As Tuple(Of Integer, Integer)
        ' PreviewPrintController keeps each page in memory instead of sending it to a printer;
        ' GetPreviewPageInfo then gives one entry per page.
        Dim pagine As New PreviewPrintController()
        test.PrintDocument1.PrintController = pagine
        Dim lunghezza = 0
        ' Read at each PrintPage, so after printing it holds what the form's private
        ' lunghezzaTesto was on the last page.
        Dim misura As PrintPageEventHandler = Sub(s, e) lunghezza = CInt(Campo(test, "lunghezzaTesto"))
        AddHandler test.PrintDocument1.PrintPage, misura
        ' Rispondi presses OK in the print dialog; any message box shown along the way fails the
        ' test.
        Assert.Empty(Rispondi(Sub() menu.btnStampaTest.PerformClick()))
        ' Removed so that a second Stampa on the same form does not run two handlers.
        RemoveHandler test.PrintDocument1.PrintPage, misura
        Return Tuple.Create(pagine.GetPreviewPageInfo().Length, lunghezza)
    End Function

    <Fact>
    Public Sub DemoPrintoutHoldsTheSixtyQuestionsWithoutTheAnswerKey()
        Esegui(Sub()
                   Dim menu = Avvia()
                   Dim test = My.MyProject.Forms.formTest
                   Dim pagine = Stampa(menu, test)
                   Dim testo = test.rchtDomande.Text
                   Assert.StartsWith("RADIO TEST v1.0 - www.sito-autore.example - Demo Version", testo)
                   For n = 1 To 60
                       Assert.Contains(vbCrLf & n & " - ", testo)
                   Next
                   Assert.DoesNotContain(vbCrLf & "61 - ", testo)
                   Assert.Contains("Domanda 60 - risposta esatta: ", test.rchtRisposte.Text)
                   ' The laid-out length equals the whole text of rchtDomande, so no part of it
                   ' was cut off.
                   Assert.Equal(testo.Length, pagine.Item2)
                   Assert.False(test.Visible)
                   Assert.True(menu.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TextLongerThanAPagePrintsOverSeveralPagesAndStopsEachTime()
        Esegui(Sub()
                   Dim menu = Avvia()
                   Dim test = My.MyProject.Forms.formTest
                   ' Printing twice from the same form checks that the second run starts again
                   ' from the top and ends; a count outside 2 to 40 means a single page or pages
                   ' that never stop.
                   Assert.InRange(Stampa(menu, test).Item1, 2, 40)
                   Assert.InRange(Stampa(menu, test).Item1, 2, 40)
               End Sub)
    End Sub
End Class
