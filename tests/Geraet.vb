''' <summary>
''' Starts the device stand-in (socat's pseudo-terminal pair and stubs/EZ3Sim) once for all tests
''' and keeps what it prints: one line for each command it received.
''' </summary>
Public Class Geraet
    Implements IDisposable

    Public Shared ReadOnly Property Port As String
    Private Shared ReadOnly Empfangen As New List(Of String)
    Private ReadOnly Prozesse As New List(Of Process)
    Private ReadOnly Ordner As String

    Public Sub New()
        Ordner = IO.Path.Combine(IO.Path.GetTempPath(), "ez3-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Ordner)
        _Port = IO.Path.Combine(Ordner, "app")
        Dim Sim As String = IO.Path.Combine(Ordner, "sim")
        Prozesse.Add(Process.Start("socat", $"pty,raw,echo=0,link={_Port} pty,raw,echo=0,link={Sim}"))
        Warte(Function() IO.File.Exists(Sim), "socat")
        Dim Info As New ProcessStartInfo("mono", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EZ3Sim.exe") & " " & Sim) With
            {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim Stand_in As Process = Process.Start(Info)
        AddHandler Stand_in.OutputDataReceived, Sub(s, e)
                                                    SyncLock Empfangen
                                                        If e.Data IsNot Nothing Then Empfangen.Add(e.Data)
                                                    End SyncLock
                                                End Sub
        Stand_in.BeginOutputReadLine()
        Prozesse.Add(Stand_in)
        Warte(Function() Gelesen().Count > 0, "EZ3Sim")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Prozess In Prozesse
            Prozess.Kill()
        Next
        IO.Directory.Delete(Ordner, True)
    End Sub

    Private Shared Function Gelesen() As List(Of String)
        SyncLock Empfangen
            Return New List(Of String)(Empfangen)
        End SyncLock
    End Function

    ''' <summary>
    ''' Lets the windows work (timers tick only while messages are pumped) until the condition holds.
    ''' </summary>
    Public Shared Sub Warte(Bedingung As Func(Of Boolean), Was As String)
        Dim Ende As Date = Date.Now.AddSeconds(10)
        Do Until Bedingung()
            If Date.Now > Ende Then Throw New TimeoutException("Gewartet auf " & Was)
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Forgets what the stand-in received so far.
    ''' </summary>
    Public Shared Sub Vergessen()
        SyncLock Empfangen
            Empfangen.Clear()
        End SyncLock
    End Sub

    ''' <summary>
    ''' Waits until the stand-in has received these commands (as it prints them) since Vergessen, in
    ''' this order, and nothing else.
    ''' </summary>
    Public Shared Sub Erwarte(ParamArray Kommandos As String())
        Try
            Warte(Function() Gelesen().Count >= Kommandos.Length, String.Join(" ", Kommandos))
        Catch ex As TimeoutException
        End Try
        Threading.Thread.Sleep(200)
        Assert.Equal(Kommandos, Gelesen())
        Vergessen()
    End Sub
End Class

<CollectionDefinition("Geraet")>
Public Class GeraetSammlung
    Implements ICollectionFixture(Of Geraet)
End Class
