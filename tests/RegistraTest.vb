''' <summary>
''' Checks activation from the menu: formAttiva shows this machine's volume code, and a wrong or
''' empty activation code closes the form, writes no ActivationCode under
''' HKEY_LOCAL_MACHINE\Software\RadioTest and leaves the program in demo with the menu showing.
''' </summary>
Public Class RegistraTest

    ''' <summary>This machine's volume id as `stat -f` shows it: its first 8 of 16 hex digits.</summary>
    Private Shared Function CodiceDelVolume() As String
        Dim stat = Process.Start(New ProcessStartInfo("stat", "-f -c %i " & Application.StartupPath) With {.RedirectStandardOutput = True, .UseShellExecute = False})
        ' Padding on the left to 16 digits keeps the first 8 in place when the printed id is
        ' shorter.
        Dim id = stat.StandardOutput.ReadToEnd().Trim().PadLeft(16, "0"c)
        stat.WaitForExit()
        Return id.Substring(0, 8).ToUpperInvariant()
    End Function

    <Fact>
    Public Sub RegistraShowsThisMachinesCodeAndAWrongOrEmptyCodeStoresNothing()
        Esegui(Sub()
                   Dim menu = Avvia()
                   ' Both codes run in turn on the same menu, so the second pass also shows that
                   ' the first failure left Registra usable.
                   For Each codice In {"1234567890", ""}
                       menu.btnRegistra.PerformClick()
                       Dim attiva = My.MyProject.Forms.formAttiva
                       Assert.True(attiva.Visible)
                       Assert.Equal(CodiceDelVolume(), attiva.txtCodicePersonale.Text)

                       attiva.txtCodiceAttivazione.Text = codice
                       attiva.btnAttiva.PerformClick()
                       Assert.True(attiva.IsDisposed)
                       Assert.Null(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\RadioTest", "ActivationCode", Nothing))
                       Assert.True(menu.Visible)
                       Assert.True(demoVersion)
                   Next
               End Sub)
    End Sub
End Class
