''' <summary>
''' Acts as the main menu and the point where the whole application ends. When demoVersion is False,
''' it hides the registration button and site label and slides the remaining controls over to fill
''' the gap. The test buttons both call formTest's load routine with a flag: False for the on-screen
''' test, with this menu hidden, and True for the print run.
''' </summary>
Public Class formMenu

    ''' <summary>
    ''' Because the menu is only hidden while a test runs, closing it is what ends the whole
    ''' application.
    ''' </summary>
    Private Sub formMenu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

    Private Sub formMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Not (demoVersion) Then
            Me.Text = "  Radio Test v1.0"
            btnRegistra.Visible = False
            ' The 154 and 95 offsets shift the exit button and link into the space left by the
            ' hidden controls.
            btnEsci.Left += 154
            lblIndirizzamentoSito.Visible = False
            lnkSito.Left -= 95
        End If

    End Sub

    Private Sub lnkSito_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSito.LinkClicked
        Process.Start("www.radioesame.example")
    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        ' Hides rather than closes, since closing would raise FormClosed and exit the application.
        Me.Hide()
        formTest.formTest_Load(False)
        formTest.Show()
    End Sub

    Private Sub btnEsci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsci.Click

        If MsgBox("Sei sicuro di voler uscire ?", MsgBoxStyle.YesNo, "Uscita") = MsgBoxResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub btnStampaTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStampaTest.Click
        ' The menu stays visible here, and formTest is not shown.
        formTest.formTest_Load(True)
    End Sub

    Private Sub btnRegistra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistra.Click
        formAttiva.Show()
    End Sub
End Class
