Module demo
    ' True finché formSplash non verifica il codice di attivazione
    Public demoVersion As Boolean
End Module
