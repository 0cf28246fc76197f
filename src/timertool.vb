Imports System.Windows.Forms
Imports System
Imports System.Drawing

Public Class timertool
    Dim L10 As Integer
    Dim L5 As Integer
    Dim L1 As Integer

    Private Sub timertool_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing only hides the form, so the same instance and its timer keep counting; the
        ' program ends through main.Close().
        e.Cancel = True ' Cancel the Close operation.
        Me.Hide() ' Hide the form instead.
    End Sub
    Private Sub startlab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startlab.Click, startbutt.Click
        ' The hidden hrcount, mincount and seccount boxes hold the running countdown; hrbox and
        ' minbox are only the user's choice.
        hrcount.Value = hrbox.Value
        mincount.Value = minbox.Value
        L10 = 0 ' each countdown warns anew
        L5 = 0
        L1 = 0
        ' Moving the countdown panel onto Layer1's spot covers the inputs while a countdown runs.
        layer2.Location = Layer1.Location
        counter.Start()
        Me.Hide()
    End Sub

    Private Sub minbox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minbox.ValueChanged
        ' Rolls 60 minutes over into an hour, e.g. 1:59 up one step becomes 2:00; the hour change
        ' is then capped by hrbox_ValueChanged.
        If minbox.Value > 59 Then ' if value over 59
            minbox.Value = 0 ' reset value to 0
            hrbox.Value += 1 ' add extra hour
        End If
    End Sub

    Private Sub hrbox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hrbox.ValueChanged
        ' Keeps hours to two digits so the countdown shows as hh : mm : ss.
        If hrbox.Value > 99 Then ' if value is more than 2 digits
            hrbox.Value = 99 ' reset it to max value
        End If
    End Sub

    Sub UpdateTime()
        Dim hh As String ' Hours
        ' Pads one-digit values so that 5 shows as "05".
        If hrcount.Value.ToString.Length = 1 Then ' if it is one digit
            hh = 0 & hrcount.Value.ToString ' add zero before it to ensure it is two digits
        Else ' if it is already two digits
            hh = hrcount.Value.ToString ' make hh equals to its value
        End If

        Dim mm As String ' Minutes
        If mincount.Value.ToString.Length = 1 Then ' if it is one digit
            mm = 0 & mincount.Value.ToString ' add zero before it to ensure it is two digits
        Else ' if it is already two digits
            mm = mincount.Value.ToString ' make mm equals to its value
        End If

        Dim ss As String ' seconds
        If seccount.Value.ToString.Length = 1 Then ' if it is one digit
            ss = 0 & seccount.Value.ToString ' add zero before it to ensure it is two digits
        Else ' if it is already two digits
            ss = seccount.Value.ToString ' make ss equals to its value
        End If

        timelab.Text = hh & " : " & mm & " : " & ss ' show the time in timelab
        ' Warnings fire only on the exact tick of 0:10:00, 0:05:00 or 0:01:00.
        If hrcount.Value = 0 And seccount.Value = 0 Then ' To add the Annoying Notifications =))
            If mincount.Value = 10 Then
                If L10 = 0 Then
                    ' The flag is set before the message box so each warning shows only once a countdown.
                    L10 = 1
                    ' Warnings are shown only when the lang setting is "default".
                    If My.Settings.lang = "default" Then
                        MsgBox("There is 10 minutes left before " & timelist.Text, MsgBoxStyle.Exclamation, "Time Left")
                    End If
                    Exit Sub
                End If
            ElseIf mincount.Value = 5 Then
                If L5 = 0 Then
                    L5 = 1
                    If My.Settings.lang = "default" Then
                        MsgBox("There is 5 minutes left before " & timelist.Text, MsgBoxStyle.Exclamation, "Time Left")
                    End If
                    Exit Sub
                End If
            ElseIf mincount.Value = 1 Then
                If L1 = 0 Then
                    L1 = 1
                    If My.Settings.lang = "default" Then
                        MsgBox("You have only 1 minute to prepare to " & timelist.Text, MsgBoxStyle.Exclamation, "Time Left")
                    End If
                    Exit Sub
                End If
            End If
        End If

    End Sub

    Private Sub counter_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles counter.Tick
        Try
            ' The counter ticks every 1000 ms, so each tick takes off one second.
            If seccount.Value < 1 Then ' if seconds equals zero
                If mincount.Value < 1 Then ' if minutes equals zero
                    If hrcount.Value < 1 Then ' if hours equals zero
                        counter.Stop() 'Stop the Timer
                        ' These strings must match the timelist items in the designer exactly, or
                        ' no action runs when time is up.
                        If timelist.Text = "Close The Program" Then ' if close program was picked
                            main.Close() ' Close the program =))
                        ElseIf timelist.Text = "Shutdown" Then ' if shutdown is picked
                            Shell("shutdown -s") ' shutdown the computer
                        ElseIf timelist.Text = "Log Off" Then ' if Logoff is picked
                            Shell("shutdown -l") ' Logoff from the computer
                        ElseIf timelist.Text = "Restart" Then ' if Restart is picked
                            Shell("shutdown -r") ' restart the computer
                        End If
                    Else ' if it was not zero
                        ' Borrows an hour, e.g. 1:00:00 becomes 0:59:59.
                        hrcount.Value -= 1
                        mincount.Value = 59 ' reset minutes to 59
                        seccount.Value = 59 ' reset seconds to 59
                    End If
                Else ' if it was not zero
                    ' Borrows a minute when seconds hit zero, e.g. 0:10:00 becomes 0:09:59.
                    mincount.Value -= 1
                    seccount.Value = 59 ' reset seconds to 59
                End If
            Else ' if seconds not equal zero 
                seccount.Value -= 1 ' reduce it by one =))

            End If
            Try
                UpdateTime() ' Show it :)
            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub stoplab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stoplab.Click, stopbutt.Click
        counter.Stop() ' Stop the Timer
        ' Moves the countdown panel off Layer1 so the inputs show again.
        layer2.Location = New Point(15, 160) ' Put the layer to it old location
        hrcount.Value = 0 ' reset hours number to zero
        mincount.Value = 0 ' reset minutes number to zero
        seccount.Value = 0 ' reset seconds number to zero
    End Sub

    Private Sub timertool_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackColor = My.Settings.theme
        ' Gives a default action; it must be one of the timelist items.
        timelist.Text = "Close The Program"
    End Sub

    Private Sub startlab_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startlab.MouseHover, startbutt.MouseHover
        startbutt.BackgroundImage = My.Resources.buttBG_click
    End Sub

    Private Sub startbutt_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startlab.MouseLeave, startbutt.MouseLeave
        startbutt.BackgroundImage = My.Resources.buttBG
    End Sub

    Private Sub stopbutt_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stoplab.MouseHover, stopbutt.MouseHover
        stopbutt.BackgroundImage = My.Resources.buttBG_click
    End Sub

    Private Sub stopbutt_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stoplab.MouseLeave, stopbutt.MouseLeave
        stopbutt.BackgroundImage = My.Resources.buttBG
    End Sub

    Private Sub startlab_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startlab.SizeChanged
        Dim l As Integer = startlab.Width 'label Width
        Dim p As Integer = startbutt.Width ' button width
        ' Centers the label, e.g. (271 - 44) / 2 = 113.5, which rounds to 114 when stored as an
        ' Integer.
        Dim x As Integer = (p - l) / 2 'make the label at center of button
        startlab.Location = New Point(x, 4) 'move label to new location
    End Sub

    Private Sub stoplab_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stoplab.SizeChanged
        Dim l As Integer = stoplab.Width 'label Width
        Dim p As Integer = stopbutt.Width ' button width
        Dim x As Integer = (p - l) / 2 'make the label at center of button
        stoplab.Location = New Point(x, 4) 'move label to new location
    End Sub
End Class
