Imports System.Reflection
Imports System.Threading

' Forms and My.Forms default instances belong to the thread that makes them: tests take turns.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms for one test on an STA thread of its own, pumps its messages and
''' answers its dialogs, so that no test waits on one.
''' </summary>
Friend Module Interfaccia

    ''' <summary>Runs corpo on a new UI thread; what it throws fails the test.</summary>
    Sub Esegui(ByVal corpo As Action)
        Dim errore As Exception = Nothing
        Dim filo As New Thread(Sub()
                                   Try
                                       corpo()
                                   Catch ex As Exception
                                       errore = ex
                                   Finally
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           f.Dispose()
                                       Next
                                   End Try
                               End Sub)
        filo.SetApartmentState(ApartmentState.STA)
        filo.Start()
        If Not filo.Join(TimeSpan.FromMinutes(3)) Then
            filo.Abort()
            Throw New TimeoutException("the forms did not finish")
        End If
        If errore IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(errore).Throw()
    End Sub

    ''' <summary>Pumps messages until condizione holds.</summary>
    Sub Attendi(ByVal condizione As Func(Of Boolean), Optional ByVal secondi As Integer = 30)
        Dim limite As Date = Now.AddSeconds(secondi)
        Do Until condizione()
            If Now > limite Then Throw New TimeoutException("condition not met in " & secondi & " s")
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>
    ''' Runs azione and answers every dialog that it shows (message boxes, the print dialog) with
    ''' the button named risposta; returns the messages of the message boxes in order.
    ''' </summary>
    Function Rispondi(ByVal azione As Action, Optional ByVal risposta As String = "OK") As List(Of String)
        Dim messaggi As New List(Of String)
        Dim letti As New HashSet(Of Form)
        Dim timer As New Windows.Forms.Timer With {.Interval = 20}
        ' A button that can't be selected yet ignores the click, so it is clicked at each tick
        ' while its dialog is up.
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Modal AndAlso f.Visible Then
                                           If f.GetType().Name = "MessageBoxForm" AndAlso letti.Add(f) Then messaggi.Add(CStr(Campo(f, "msgbox_text")))
                                           Pulsante(f, risposta).PerformClick()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            azione()
            Application.DoEvents()
        Finally
            timer.Dispose()
        End Try
        Return messaggi
    End Function

    Private Function Pulsante(ByVal contenitore As Control, ByVal testo As String) As Button
        For Each c As Control In contenitore.Controls
            If TypeOf c Is Button AndAlso c.Text = testo Then Return CType(c, Button)
            Dim dentro = Pulsante(c, testo)
            If dentro IsNot Nothing Then Return dentro
        Next
        Return Nothing
    End Function

    ''' <summary>A private field of a form that has no public way to it.</summary>
    Function Campo(ByVal oggetto As Object, ByVal nome As String) As Object
        Return oggetto.GetType().GetField(nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(oggetto)
    End Function

    ''' <summary>
    ''' Starts the program as My.Application does, from its splash: the countdown runs fast, then
    ''' Prosegui opens the menu.
    ''' </summary>
    Function Avvia() As formMenu
        My.MyProject.Forms.formSplash.Show()
        My.MyProject.Forms.formSplash.Timer1.Interval = 1
        Attendi(Function() My.MyProject.Forms.formSplash.btnAvanti.Visible)
        My.MyProject.Forms.formSplash.btnAvanti.PerformClick()
        Return My.MyProject.Forms.formMenu
    End Function
End Module
