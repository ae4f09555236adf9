''' <summary>
''' Shows a splash form that quits if another process with the same name is running, then checks an
''' activation code in the registry against the volume serial number of the drive the program starts
''' from. A match clears the shared demo.demoVersion flag and retitles and resizes the form;
''' otherwise Timer1 counts secondi down from 15 before showing btnAvanti, which hides the splash
''' and opens formMenu.
''' </summary>
Public Class formSplash
    ''' <summary>
    ''' Remaining countdown seconds, shown and decremented on each Timer1 tick.
    ''' </summary>
    Dim secondi As Integer

    Private Function PrevInstance() As Boolean
        'Metodo per controllo Multistart
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function deCrypt(ByVal stringa As String) As String
        ' funzione di decodifica della stringa criptata - INFO

        Dim result As String
        Dim lunghezza As Integer

        ' Every two input characters make one output character; with an odd length the last
        ' Substring throws and the result is empty.
        lunghezza = CInt(stringa.Length / 2)

        Dim ascArray(lunghezza) As Byte
        Dim k As Integer
        Dim c As String
        Dim str As String

        result = ""

        Try
            For k = 0 To lunghezza - 1
                c = stringa.Substring(k * 2, 2)
                ' Each pair is read as a decimal number, so "6566" gives bytes 65 and 66, and the
                ' reversed result is Chr(66) & Chr(65).
                ascArray(k) = CType(c, Byte)
                result = result & Chr(ascArray(k))
            Next
            str = StrReverse(result)
            deCrypt = str
        Catch
            deCrypt = ""
        End Try

    End Function

    Private Function codicePersonale() As String
        ' metodo per l'ottenimento del codice di protezione univoco del PC

        Dim strDrive As String = Application.StartupPath.Substring(0, 2)
        Dim destDrive As Management.ManagementObject = New Management.ManagementObject _
                                                      ("Win32_LogicalDisk.DeviceID=" & Chr(34) & _
                                                       strDrive & Chr(34))
        Dim propValue As System.Management.PropertyData = destDrive.Properties _
                                    ("VolumeSerialNumber")

        codicePersonale = Trim(propValue.Value.ToString)

    End Function

    Private Function verifica() As Boolean
        ' Verifica che il codice di protezione univoco del PC corrisponda con quello criptato nel registro

        Dim stringaRegistro As String

        Try
            ' A missing value leaves stringaRegistro as Nothing, so deCrypt throws before its own
            ' Try and this Catch returns False.
            stringaRegistro = CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\RadioTest", "ActivationCode", Nothing))
            If deCrypt(stringaRegistro) = codicePersonale() Then
                verifica = True
            Else
                verifica = False
            End If
        Catch
            verifica = False
        End Try
    End Function

    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click
        ' avvio menù
        Me.Hide()
        My.Forms.formMenu.Show()
    End Sub

    Private Sub formSplash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Execution continues past Application.Exit, so the rest of Load still runs.
        If PrevInstance() Then
            Application.Exit()
        End If

        demo.demoVersion = True

        If verifica() Then
            demo.demoVersion = False
            Me.Text = "  Radio Test v1.0"
            Me.Width = 319
            secondi = 0
        Else
            Timer1.Start()
            secondi = 15
        End If
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The label shows the value before the decrement, counting 15 down to 0.
        lblSecondi.Text = CStr(secondi)
        If secondi <= 0 Then
            lblSecondi.Visible = False
            btnAvanti.Visible = True
            Timer1.Stop()
        End If
        secondi -= 1
    End Sub
End Class
