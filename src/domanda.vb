''' <summary>
''' Una domanda del test: i testi letti da TBDomande e l'esito della risposta data.
''' </summary>
Public Structure domanda
    Dim testoDomanda As String
    Dim rispostaA As String
    Dim rispostaB As String
    Dim rispostaC As String
    Dim rispostaEsatta As String
    Dim correttezza As Boolean
End Structure
