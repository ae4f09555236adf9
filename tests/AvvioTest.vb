''' <summary>
''' Checks the program's start in demo mode, each test on a UI thread of its own through Esegui:
''' with no activation the splash shows the demo title, counts down and only then shows btnAvanti,
''' which hides the splash and opens the menu; in that menu, answering No to the exit question keeps
''' it open and not disposed.
''' </summary>
Public Class AvvioTest

    <Fact>
    Public Sub SplashIsDemoWithoutActivationAndCountsDownToProsegui()
        Esegui(Sub()
                   Dim splash = My.MyProject.Forms.formSplash
                   Dim secondi As New List(Of String)
                   ' Subscribed before Show, so the list records every text the label takes, the
                   ' first one included.
                   AddHandler splash.lblSecondi.TextChanged, Sub() secondi.Add(splash.lblSecondi.Text)
                   splash.Show()
                   Assert.True(demoVersion)
                   Assert.Equal("  Radio Test v1.0 - Demo Version", splash.Text)
                   Assert.False(splash.btnAvanti.Visible)

                   ' With a 1 ms interval the countdown ends well inside Attendi's 30-second
                   ' limit.
                   splash.Timer1.Interval = 1
                   Attendi(Function() splash.btnAvanti.Visible)
                   ' Exactly sixteen texts, 15 down to 0, in that order.
                   Assert.Equal(Enumerable.Range(0, 16).Reverse().Select(Function(n) CStr(n)), secondi)
                   Assert.False(splash.lblSecondi.Visible)

                   splash.btnAvanti.PerformClick()
                   Assert.False(splash.Visible)
                   Assert.True(My.MyProject.Forms.formMenu.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub DemoMenuOffersRegistraAndEsciNoStays()
        Esegui(Sub()
                   Dim menu = Avvia()
                   Assert.Equal("  Radio Test v1.0 - Demo Version", menu.Text)
                   Assert.True(menu.btnRegistra.Visible)
                   Assert.True(menu.lblIndirizzamentoSito.Visible)

                   Dim messaggi = Rispondi(Sub() menu.btnEsci.PerformClick(), "No")
                   Assert.Equal({"Sei sicuro di voler uscire ?"}, messaggi)
                   Assert.True(menu.Visible)
                   Assert.False(menu.IsDisposed)
               End Sub)
    End Sub
End Class
