''' <summary>
''' Acts as a launcher screen of picture-box shortcuts, each click handler testing for one
''' executable under a relative windows folder and starting it when present. Handlers share no state
''' and need no call order; each reads only its own hard-coded path. When the file is absent the
''' user gets a message box and nothing starts. The instant-messaging and calculator handlers try a
''' second path before giving up. A menu item leaves this screen by hiding it and showing Form1.
''' </summary>
Public Class shortcuts

    ''' <summary>
    ''' Hide keeps this form instance alive, so a later Show from elsewhere returns it with its
    ''' state intact; Form1 is reached through the Visual Basic default form instance, so the same
    ''' Form1 object is reused each time.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        Me.Hide()
        Form1.Show()

    End Sub

    Private Sub PictureBoxfileexplore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxfileexplore.Click

        ' The path is relative, so it resolves against the process's current working directory
        ' rather than the application folder, and a different working directory changes which
        ' files are found for every shortcut here. File.Exists returns False instead of throwing
        ' for a missing file, a malformed path or one the caller cannot access, so all of those
        ' fall through to the message. Passing Nothing as the arguments starts the program with an
        ' empty command line.
        If IO.File.Exists("windows/fexplore.exe") = True Then
            Process.Start("windows/fexplore.exe", Nothing)
        Else

            MessageBox.Show("Not supported on this device.")

        End If
    End Sub

    Private Sub PictureBoxinternet_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxinternet.Click

        If IO.File.Exists("windows/iexplore.exe") = True Then
            Process.Start("windows/iexplore.exe", Nothing)
        Else

            MessageBox.Show("Not supported on this device.")

        End If
    End Sub

    Private Sub PictureBoxword_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxword.Click

        If IO.File.Exists("windows/pword.exe") = True Then
            Process.Start("windows/pword.exe", Nothing)
        Else

            MessageBox.Show("Not supported on this device.")

        End If
    End Sub

    Private Sub PictureBoxexcel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxexcel.Click

        If IO.File.Exists("windows/pxl.exe") = True Then
            Process.Start("windows/pxl.exe", Nothing)
        Else

            MessageBox.Show("Not supported on this device.")

        End If
    End Sub

    Private Sub PictureBoxnotes_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxnotes.Click

        If IO.File.Exists("windows/notes.exe") = True Then
            Process.Start("windows/notes.exe", Nothing)
        Else

            MessageBox.Show("Not supported on this device.")

        End If
    End Sub

    Private Sub PictureBoxcalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxcalendar.Click
        If IO.File.Exists("windows/calendar.exe") = True Then
            Process.Start("windows/calendar.exe", Nothing)
        Else

            MessageBox.Show("Not supported on this device.")

        End If
    End Sub

    Private Sub PictureBoxmail_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxmail.Click
        If IO.File.Exists("windows/tmail.exe") = True Then
            Process.Start("windows/tmail.exe", Nothing)
        Else

            MessageBox.Show("Not supported on this device.")

        End If
    End Sub

    Private Sub PictureBoxinstant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxinstant.Click
        ' Checks the first messenger executable before the second, so when both exist only the
        ' first is launched; the message appears only when neither file is found.
        If IO.File.Exists("windows/instmsgr.exe") = True Then
            Process.Start("windows/instmsgr.exe", Nothing)
        Else
            If IO.File.Exists("windows/wlmmessenger.exe") = True Then
                Process.Start("windows/wlmmessenger.exe", Nothing)
            Else
                MessageBox.Show("Not supported on this device.")
            End If
        End If
    End Sub

    Private Sub PictureBoxclock_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxclock.Click
        If IO.File.Exists("windows/clock.exe") = True Then
            Process.Start("windows/clock.exe", Nothing)
        Else

            MessageBox.Show("Not supported on this device.")

        End If
    End Sub

    Private Sub PictureBoxwmplayer_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxwmplayer.Click
        If IO.File.Exists("windows/wmplayer.exe") = True Then
            Process.Start("windows/wmplayer.exe", Nothing)
        Else

            MessageBox.Show("Not supported on this device.")

        End If
    End Sub

    Private Sub PictureBoxtasks_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxtasks.Click
        If IO.File.Exists("windows/tasks.exe") = True Then
            Process.Start("windows/tasks.exe", Nothing)
        Else

            MessageBox.Show("Not supported on this device.")

        End If
    End Sub

    Private Sub PictureBoxsolitare_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxsolitare.Click
        If IO.File.Exists("windows/solitare.exe") = True Then
            Process.Start("windows/solitare.exe", Nothing)
        Else

            MessageBox.Show("Not supported on this device.")

        End If
    End Sub

    Private Sub PictureBoxcalc_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxcalc.Click
        ' Same two-step fallback as the messenger shortcut: the second calculator path is tried
        ' only when the first is missing, and the message shows only when both are absent.
        If IO.File.Exists("windows/calc.exe") = True Then
            Process.Start("windows/calc.exe", Nothing)
        Else

            If IO.File.Exists("windows/mobilecalculator.exe") = True Then
                Process.Start("windows/mobilecalculator.exe", Nothing)
            Else

                MessageBox.Show("Not supported on this device.")

            End If

        End If
    End Sub

    Private Sub PictureBoxbubble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxbubble.Click
        ' Follows the single-path pattern of the other shortcuts; a missing file yields the
        ' message and no process.
        If IO.File.Exists("windows/bubblebreaker.exe") = True Then
            Process.Start("windows/bubblebreaker.exe", Nothing)
        Else

            MessageBox.Show("Not supported on this device.")

        End If
    End Sub
End Class
