''' <summary>
''' Gates activation on the serial number of the disk volume the program runs from. On load that
''' serial is shown to the user. On the activate click, the entered code is decoded and compared
''' with it. If they match, the entered code is stored under the machine-wide registry key and the
''' application restarts; otherwise the form just closes.
''' </summary>
Public Class formAttiva

    Private Function codicePersonale() As String

        ' Keeps the drive letter and colon, e.g. "C:" from a startup path of "C:\Apps".
        Dim unita As String = Application.StartupPath.Substring(0, 2)
        Dim disco As New System.Management.ManagementObject("Win32_LogicalDisk.DeviceID=""" & unita & """")
        Dim dati As System.Management.PropertyData
        dati = disco.Properties("VolumeSerialNumber")
        Return Trim(dati.Value.ToString)

    End Function

    Private Sub formAttiva_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtCodicePersonale.Text = codicePersonale()
    End Sub

    Private Function deCrypt(ByVal stringa As String) As String
        Dim a As Integer
        Dim L As Integer
        Dim cod As String
        Dim asc() As Byte
        ' Each character is two decimal digits: "6566" gives L = 2, bytes 65 and 66, text "AB",
        ' returned reversed as "BA".
        L = CInt(stringa.Length / 2)
        ReDim asc(L)
        cod = ""
        Try
            For a = 0 To L - 1
                asc(a) = CByte(stringa.Substring(a * 2, 2))
                cod = cod & Chr(asc(a))
            Next
            deCrypt = StrReverse(cod)
        Catch
            deCrypt = ""
        End Try
    End Function

    Private Sub btnAttiva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttiva.Click

        If deCrypt(txtCodiceAttivazione.Text) = codicePersonale() Then
            Try
                ' Stores the undecoded text as entered; a failed write, such as lacking rights to
                ' this key, closes the form without activating.
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\RadioTest", "ActivationCode", txtCodiceAttivazione.Text)
                Application.Restart()
            Catch
                Me.Close()
            End Try
        Else
            Me.Close()
        End If
    End Sub
End Class
