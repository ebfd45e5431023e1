''' <summary>
''' Device stand-in, not part of the program: plays the EZ3 central unit and its EmLOC bus on the
''' far end of a pseudo-terminal pair (see README.md). It prints every command it receives on a line
''' of its own, with line feeds shown as \n and Chr(24) as \x18, and answers it with the command's
''' text and CR LF. It keeps the last setting received for each input of the modules LM1 to LM9
''' ("LMxKLSM...") and answers "LMxK=" with the eight inputs' lines. Its first line says that it is
''' ready.
''' Start: mono EZ3Sim.exe PORT
''' </summary>
Module EZ3Sim
    Private Port As SerialPort
    Private ReadOnly Einstellungen(9, 8) As String

    Sub Main(args As String())
        Port = New SerialPort(args(0)) With {.ReadTimeout = 100}
        Port.Open()
        Console.WriteLine("EZ3Sim bereit an " & args(0))
        ' What has come since the last command, with its line feeds.
        Dim Roh As String = ""
        Do
            Dim Zeichen As Char
            Try
                Zeichen = ChrW(Port.ReadChar())
            Catch ex As TimeoutException
                ' After a pause a pending command is complete.
                If Roh.Trim(ControlChars.Lf) <> "" Then
                    Nehmen(Roh)
                    Roh = ""
                End If
                Continue Do
            End Try
            If Zeichen = Chr(24) Then
                If Roh.Trim(ControlChars.Lf) <> "" Then Nehmen(Roh)
                Roh = ""
                Nehmen(Chr(24))
            ElseIf Zeichen <> vbLf OrElse Roh.Trim(ControlChars.Lf) = "" Then
                Roh &= Zeichen
            ElseIf Roh.StartsWith(vbLf) Then
                ' A command that begins with a line feed ends before the next one ...
                Nehmen(Roh)
                Roh = vbLf
            Else
                ' ... and one that begins with text ends with its line feed.
                Nehmen(Roh & vbLf)
                Roh = ""
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Prints one command as it came and answers it.
    ''' </summary>
    Private Sub Nehmen(Roh As String)
        Console.WriteLine(Roh.Replace(vbCr, "\r").Replace(vbLf, "\n").Replace(Chr(24), "\x18"))
        Dim Kommando As String = Roh.Replace(vbLf, "")
        If Kommando Like "LM[1-9]K=" Then
            ' An input never set answers as the Konfigurator starts: Schalter, Dauerlicht EIN/AUS,
            ' group 1.
            For Eingang = 1 To 8
                Port.Write(If(Einstellungen(Val(Kommando(2)), Eingang), "LSM" & Eingang & "11G01") & vbCrLf)
            Next
            Return
        End If
        If Kommando Like "LM[1-9]KLSM[1-8]*" Then
            Einstellungen(Val(Kommando(2)), Val(Kommando(7))) = Kommando.Substring(4)
        End If
        Port.Write(Kommando & vbCrLf)
    End Sub
End Module
