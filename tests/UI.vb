Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' Runs the tests' work on one thread, as the program runs its windows: the forms' default
''' instances belong to the thread that made them. Reads and closes the message boxes that a
''' job shows.
''' </summary>
Friend Module UI
    Private ReadOnly lavori As New BlockingCollection(Of Action)
    Private hilo As Thread

    ''' <summary>The program's default instances of its forms.</summary>
    Function Forms() As Project_Calculator.My.MyProject.MyForms
        Return Project_Calculator.My.MyProject.Forms
    End Function

    Sub Run(ByVal azione As Action)
        SyncLock lavori
            If hilo Is Nothing Then
                hilo = New Thread(Sub()
                                      For Each lavoro In lavori.GetConsumingEnumerable()
                                          lavoro()
                                      Next
                                  End Sub)
                hilo.IsBackground = True
                hilo.CurrentCulture = Globalization.CultureInfo.InvariantCulture
                hilo.SetApartmentState(ApartmentState.STA)
                hilo.Start()
            End If
        End SyncLock
        Dim errore As Exception = Nothing
        Dim fatto As New ManualResetEventSlim
        lavori.Add(Sub()
                       Try
                           azione()
                       Catch ex As Exception
                           errore = ex
                       End Try
                       fatto.Set()
                   End Sub)
        ' A message box that nobody closes would hold the thread: give up on it after a minute.
        If Not fatto.Wait(60000) Then Throw New TimeoutException("The window thread is still busy")
        If errore IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(errore).Throw()
    End Sub

    ''' <summary>
    ''' Does azione, answering each message box that opens with risposta, and returns their texts.
    ''' With attesa (ms) it goes on pumping events until a message box has come or the time is out.
    ''' </summary>
    Function Messages(ByVal azione As Action, Optional ByVal risposta As DialogResult = DialogResult.OK, Optional ByVal attesa As Integer = 0) As List(Of String)
        Dim testi As New List(Of String)
        Dim campo = GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic).GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim cerca As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler cerca.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If campo.DeclaringType.IsInstanceOfType(f) AndAlso f.Visible Then
                                           testi.Add(campo.GetValue(f))
                                           f.DialogResult = risposta
                                       End If
                                   Next
                               End Sub
        cerca.Start()
        azione()
        Dim limite = Date.Now.AddMilliseconds(attesa)
        While testi.Count = 0 AndAlso Date.Now < limite
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        cerca.Dispose()
        Return testi
    End Function

    ''' <summary>Types carattere into casella as the keyboard does, and returns the character that the box then takes.</summary>
    Function Digita(ByVal casella As TextBox, ByVal carattere As Char) As Char
        Dim evento As New KeyPressEventArgs(carattere)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(casella, {evento})
        Return evento.KeyChar
    End Function

    ''' <summary>Pumps the window events for the given time.</summary>
    Sub Pump(ByVal ms As Integer)
        Dim limite = Date.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Date.Now < limite
    End Sub
End Module
