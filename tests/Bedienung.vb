''' <summary>
''' What a user does in the program's own windows, through their default instances.
''' </summary>
Module Bedienung
    ''' <summary>
    ''' Starts the main window anew, as the program starts.
    ''' </summary>
    Function Starten() As EZ3_Tool.Form1
        Fenster.Forms.Form1 = Nothing
        Fenster.Forms.Form1.Show()
        Return Fenster.Forms.Form1
    End Function

    ''' <summary>
    ''' Types the stand-in's port into the main window and opens it, unless it is open.
    ''' </summary>
    Sub Verbinden()
        With Fenster.Forms.Form1
            .Show()
            If Not .mySerialPort.IsOpen Then
                .PortAuswahl.Text = Geraet.Port
                .PortOeffnen.PerformClick()
            End If
        End With
        Geraet.Vergessen()
    End Sub

    ''' <summary>
    ''' Types a password into Form10 and presses Enter.
    ''' </summary>
    Sub Anmelden(Passwort As String)
        Fenster.Forms.Form1.Show()
        Fenster.Forms.Form1.PassEingabe.PerformClick()
        Fenster.Forms.Form10.Passwort.Text = Passwort
        Taste(Fenster.Forms.Form10.Passwort, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Raises a key event on a control, as a key pressed in it does.
    ''' </summary>
    Sub Taste(Feld As Control, Ereignis As String, Args As EventArgs)
        GetType(Control).GetMethod(Ereignis, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Feld, {Args})
    End Sub
End Module
