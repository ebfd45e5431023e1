''' <summary>
''' Each button on this form sends one fixed or number-filled text command, ended by a line feed,
''' through Form1.SendCommand. The numbers come from the form's up-down controls (SN, AG, AP, AT,
''' TRTime, TRCount). Some handlers also write a German status line into Form1.SysMonitor. That line
''' is set unconditionally once SendCommand returns, without reading any reply. The form keeps no
''' state of its own and relies on Form1's default instance being available.
''' </summary>
Public Class Form6

    Private Sub ClearAlarm_Click(sender As Object, e As EventArgs) Handles ClearAlarm.Click
        Form1.SendCommand("alarm 0" & vbLf)
        Form1.SysMonitor.Text = ("Alarm zurückgesetzt")
    End Sub

    Private Sub ConnectEZ3_Click(sender As Object, e As EventArgs) Handles ConnectEZ3.Click
        Form1.SendCommand("xyzzy" & vbLf)
        Form1.SysMonitor.Text = ("Verbindung zu EZ3 angefordert")
    End Sub

    Private Sub ClearPB_Click(sender As Object, e As EventArgs) Handles ClearPB.Click
        Form1.SendCommand("tlbclr" & vbLf)
        Form1.SysMonitor.Text = ("Prüfbuch gelöscht")
    End Sub

    Private Sub ClearUnits_Click(sender As Object, e As EventArgs) Handles ClearUnits.Click
        Form1.SendCommand("dlclr" & vbLf)
        Form1.SysMonitor.Text = ("Geräte gelöscht")
    End Sub

    Private Sub SN_Erz_Click(sender As Object, e As EventArgs) Handles SN_Erz.Click
        ' The serial number is concatenated as-is, so SN.Value 42 sends "ssn 42" followed by a
        ' line feed.
        Form1.SendCommand("ssn " & SN.Value & vbLf)
        Form1.SysMonitor.Text = ("Seriennummer " & SN.Value & " vergeben")
    End Sub

    Private Sub AG_Erz_Click(sender As Object, e As EventArgs) Handles AG_Erz.Click
        ' The leading 1 is fixed and AG.Value is appended as the second argument, for example
        ' "dlgen 1 5" when AG is 5.
        Form1.SendCommand("dlgen 1 " & AG.Value & vbLf)
        Form1.SysMonitor.Text = (AG.Value & " Geräte erzeugt")
    End Sub

    Private Sub APE_Erz_Click(sender As Object, e As EventArgs) Handles APE_Erz.Click
        ' This shares "tlbadd <count> 0" with ATE_Erz_Click and differs only in the trailing "s"
        ' instead of "l".
        Form1.SendCommand("tlbadd " & AP.Value & " 0 s" & vbLf)
        Form1.SysMonitor.Text = (AP.Value & " Prüfungen erzeugt")
    End Sub

    Private Sub ATE_Erz_Click(sender As Object, e As EventArgs) Handles ATE_Erz.Click
        Form1.SendCommand("tlbadd " & AT.Value & " 0 l" & vbLf)
        Form1.SysMonitor.Text = (AT.Value & " Tests erzeugt")
    End Sub

    Private Sub WInit_Click(sender As Object, e As EventArgs) Handles WInit.Click
        Form1.SendCommand("mrproper" & vbLf)
        Form1.SysMonitor.Text = ("Werksreset durchgeführt")
    End Sub

    Private Sub ListUnits_Click(sender As Object, e As EventArgs) Handles ListUnits.Click
        ' The arguments 1 and 999 are fixed, so the range sent never depends on any control.
        Form1.SendCommand("dlls 1 999" & vbLf)
    End Sub

    Private Sub ConnectTMon_Click(sender As Object, e As EventArgs) Handles ConnectTMon.Click
        Form1.SendCommand("eztool" & vbLf)
    End Sub

    Private Sub StartAP_Click(sender As Object, e As EventArgs) Handles StartAP.Click
        Form1.SendCommand("test short" & vbLf)
    End Sub

    Private Sub StartAT_Click(sender As Object, e As EventArgs) Handles StartAT.Click
        Form1.SendCommand("test long" & vbLf)
    End Sub

    Private Sub StopTest_Click(sender As Object, e As EventArgs) Handles StopTest.Click
        Form1.SendCommand("test off" & vbLf)
    End Sub

    Private Sub FindAll_Click(sender As Object, e As EventArgs) Handles FindAll.Click
        Form1.SendCommand("find a" & vbLf)
    End Sub

    Private Sub StopFind_Click(sender As Object, e As EventArgs) Handles StopFind.Click
        Form1.SendCommand("find o" & vbLf)
    End Sub

    Private Sub RecallTime_Click(sender As Object, e As EventArgs) Handles RecallTime.Click
        ' Because * binds tighter than &, the product is formed before concatenation, so
        ' TRTime.Value 2 sends "sep 45 600000".
        Form1.SendCommand("sep 45 " & TRTime.Value * 300000 & vbLf)
    End Sub

    Private Sub RecallCount_Click(sender As Object, e As EventArgs) Handles RecallCount.Click
        ' The count is sent unscaled, unlike RecallTime's value.
        Form1.SendCommand("sep 44 " & TRCount.Value & vbLf)
    End Sub

    Private Sub SaveSv_Click(sender As Object, e As EventArgs) Handles SaveSv.Click
        Form1.SendCommand("sv" & vbLf)
    End Sub


End Class
