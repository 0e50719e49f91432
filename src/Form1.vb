''' <summary>
''' Starts a local wizd.exe from the application folder when the form loads, ends that same process
''' when the form closes, and lets the user check which remote-control key sends each TVID. Each
''' test button passes the text of its matching label to SendTVID. SendTVID rewrites
''' skin\tvid\head.html with a page holding an invisible link that carries that TVID and points at
''' success.html. The user then refreshes the page on the remote device and presses keys until the
''' success page appears. Button1 saves the values typed into the *_remote boxes as name=value lines
''' in a text file. Load and FormClosing share m_ServerOn and m_Server, and SendTVID and the button
''' error handlers share file number 1.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Set True only after wizd has started in Load, and cleared in FormClosing. It also guards
    ''' m_Server, which stays Nothing when no start happened.
    ''' </summary>
    Public m_ServerOn As Boolean
    Private m_Server As Process  ' THE WIZD PROCESS STARTED IN LOAD
    Public m_ServerCanRun As Boolean = True  ' IF WE CAN RUN THE SERVER (DEFAULT YES)

    '************************************************************************************************
    ' LOADING AND CLOSING
    '************************************************************************************************

    ' STOP THE SERVER WHEN CLOSING ----------------------------------------------------------------------------------------------------

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim f As Integer
        ' The guard means m_Server.Id is read only when Load actually stored a started process.
        If m_ServerOn Then
            Dim PS() As Process
            ' A snapshot of every process on the machine, scanned once.
            PS = Process.GetProcesses
            For f = 0 To PS.Length - 1
                ' Matching is by name, ignoring case, and by id, so only the wizd process started
                ' in Load is ended.
                If UCase(PS(f).ProcessName) = UCase("wizd") And PS(f).Id = m_Server.Id Then PS(f).Kill()
            Next
            ' Cleared whether or not a matching process was found, so the server is treated as off
            ' from here on.
            m_ServerOn = False
        End If

    End Sub

    ' LOADING OF FORM 

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure while starting wizd jumps to Erreur. m_ServerOn stays False then, because it
        ' is set only after Start returns.
        On Error GoTo Erreur
        Dim process1 As New System.Diagnostics.Process()


        ' STARTING THE LOCAL SERVER
        If My.Computer.FileSystem.FileExists(Application.StartupPath + "\wizd.exe") And m_ServerCanRun Then
            ' The start needs both the exe in the startup folder and m_ServerCanRun still True.
            ' Setting m_ServerCanRun False before Load skips the start entirely.
            process1.StartInfo.FileName = Application.StartupPath + "\wizd.exe"
            ' Any relative path that wizd opens resolves against the application folder, not the
            ' caller's current directory.
            process1.StartInfo.WorkingDirectory = Application.StartupPath
            process1.Start()
            ' Kept so that FormClosing can match this exact process by its Id.
            m_Server = process1
            m_ServerOn = True
        End If
        ' Skips the error block on success. Every handler below uses the same On Error / GoTo
        ' suite layout.
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)

suite:

    End Sub

    '************************************************************************************************
    ' BUTTONS
    '************************************************************************************************

    Private Sub play_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles play_test.Click
        ' If SendTVID fails after FileOpen, the handler closes file number 1 so it is not left
        ' open. While that number stays open, the next FileOpen(1) would raise an error.
        On Error GoTo Erreur

        ' play_lab's text, not the play_remote box, is the TVID that gets tested.
        SendTVID(play_lab.Text)

        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub

    Private Sub stop_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stop_test.Click
        On Error GoTo Erreur

        SendTVID(stop_lab.Text)

        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub

    ''' <summary>
    ''' Has no error handler of its own, so a failure here goes to the calling button's Erreur
    ''' block. The label text goes unescaped into both the visible text and the tvid attribute.
    ''' </summary>
    Sub SendTVID(ByVal TvidLabel As String)
        ' Any earlier test page is removed first, so the file always holds only the current test.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\skin\tvid\head.html") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\skin\tvid\head.html")
        End If

        ' Fixed file number 1. This is the number the button handlers close when an error occurs.
        FileOpen(1, Application.StartupPath & "\skin\tvid\head.html", OpenMode.Output)

        PrintLine(1, "<html>")
        PrintLine(1, "<head>")
        PrintLine(1, "<title>Test Server</title>")
        PrintLine(1, "<meta http-equiv=""Content-Type"" content=""text/html; charset=iso-8859-1"">")
        PrintLine(1, "</head>")
        PrintLine(1, "<body FOCUSCOLOR=""#FFFFFF"" FOCUSTEXT=""#FFFFFF"" link=""#ffffff"" text=""#000000"" vlink=""#ffffff"" alink=""#ffffff"" bgcolor=""#ffffff"">")
        PrintLine(1, "Testing TVID : " & TvidLabel & "<br>")
        PrintLine(1, "Waiting for a remote key press...")

        PrintLine(1, "<font color=""#FFFFFF""><a href=""http://<!--WIZD_INSERT_SERVER_ADDRESS-->/success.html"" tvid=""" & TvidLabel & """>.</a></font>")
        PrintLine(1, "<table width=""100%"" cellspacing=""0"" cellpadding=""0"" border=""0"">")
        FileClose(1)

        ' Shown after FileClose, so the page is complete on disk before the user refreshes it.
        MsgBox("Refresh page with your remote before continuing, then look for the matching remote button until success page is displayed.")

    End Sub

    Private Sub esc_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles esc_test.Click
        On Error GoTo Erreur

        SendTVID(esc_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub
    Private Sub zoom_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zoom_test.Click
        On Error GoTo Erreur

        SendTVID(zoom_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub
    Private Sub pgup_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pgup_test.Click
        On Error GoTo Erreur

        SendTVID(pgup_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub
    Private Sub pgdn_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pgdn_test.Click
        On Error GoTo Erreur

        SendTVID(pgdn_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub
    Private Sub repeat_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles repeat_test.Click
        On Error GoTo Erreur

        SendTVID(repeat_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub
    Private Sub green_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles green_test.Click
        On Error GoTo Erreur

        SendTVID(green_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub
    Private Sub red_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles red_test.Click
        On Error GoTo Erreur

        SendTVID(red_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub
    Private Sub blue_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles blue_test.Click
        On Error GoTo Erreur

        SendTVID(blue_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub
    Private Sub yellow_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yellow_test.Click
        On Error GoTo Erreur

        SendTVID(yellow_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub
    Private Sub mute_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute_test.Click
        On Error GoTo Erreur

        SendTVID(mute_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub
    ''' <summary>
    ''' The values come from the *_remote text boxes in a fixed order, one name=value line each. An
    ''' empty box still writes a line, for example "play=".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error GoTo Erreur

        ' SAVING
        With SaveDia
            .Title = "Choose a location where to save"
            .OverwritePrompt = True
            .DefaultExt = "txt" ' No Point
            ' With DefaultExt set, a name typed without an extension gets .txt added.
            .AddExtension = True
            .Filter = "Text file (*.txt)|*.txt"
        End With
        If SaveDia.ShowDialog(Me) = DialogResult.OK Then
            ' Uses file number 2, which is separate from number 1 used by SendTVID. Output mode
            ' replaces any existing file, which the overwrite prompt has already confirmed.
            FileOpen(2, SaveDia.FileName, OpenMode.Output)
            PrintLine(2, "play=" + play_remote.Text)
            PrintLine(2, "stop=" + stop_remote.Text)
            PrintLine(2, "esc=" + esc_remote.Text)
            PrintLine(2, "zoom=" + zoom_remote.Text)
            PrintLine(2, "pgup=" + pgup_remote.Text)
            PrintLine(2, "pgdn=" + pgdn_remote.Text)
            PrintLine(2, "repeat=" + repeat_remote.Text)
            PrintLine(2, "green=" + green_remote.Text)
            PrintLine(2, "red=" + red_remote.Text)
            PrintLine(2, "blue=" + blue_remote.Text)
            PrintLine(2, "yellow=" + yellow_remote.Text)
            PrintLine(2, "mute=" + mute_remote.Text)
            PrintLine(2, "backspace=" + backspace_remote.Text)
            PrintLine(2, "home=" + home_remote.Text)
            PrintLine(2, "photo=" + photo_remote.Text)
            PrintLine(2, "music=" + music_remote.Text)
            PrintLine(2, "movie=" + movie_remote.Text)
            ' The saved names key_a, key_b and key_c differ from the control names keya, keyb and
            ' keyc.
            PrintLine(2, "key_a=" + keya_remote.Text)
            PrintLine(2, "key_b=" + keyb_remote.Text)
            PrintLine(2, "key_c=" + keyc_remote.Text)
            PrintLine(2, "help=" + help_remote.Text)
            PrintLine(2, "setup=" + setup_remote.Text)
            PrintLine(2, "del=" + del_remote.Text)
            PrintLine(2, "back=" + back_remote.Text)

            FileClose(2)
        End If

        GoTo suite

Erreur:
        ' Closes file 2 before the message box, so a failed PrintLine does not leave the file
        ' open.
        FileClose(2)
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
suite:

    End Sub

    Private Sub backspace_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backspace_test.Click
        On Error GoTo Erreur

        SendTVID(backspace_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        MsgBox("TVID Testing by Alex Moreau. Version 1.0", MsgBoxStyle.Information)
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Close raises FormClosing, so the wizd process started in Load is ended here as well.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same layout as the other test handlers: home_lab's text is the TVID written into the page.
    ''' </summary>
    Private Sub home_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles home_test.Click
        On Error GoTo Erreur

        SendTVID(home_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:
    End Sub

    Private Sub photo_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles photo_test.Click
        On Error GoTo Erreur

        SendTVID(photo_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub

    Private Sub music_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles music_test.Click
        On Error GoTo Erreur

        SendTVID(music_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub

    ''' <summary>
    ''' movie_lab's text is sent. An error here also closes file number 1.
    ''' </summary>
    Private Sub movie_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles movie_test.Click
        On Error GoTo Erreur

        SendTVID(movie_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub

    Private Sub keya_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keya_test.Click
        On Error GoTo Erreur

        SendTVID(keya_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub

    Private Sub keyb_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keyb_test.Click
        On Error GoTo Erreur

        SendTVID(keyb_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub

    ''' <summary>
    ''' keyc_lab's text is sent. The saved key for this button is key_c.
    ''' </summary>
    Private Sub keyc_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keyc_test.Click
        On Error GoTo Erreur

        SendTVID(keyc_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub

    Private Sub help_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles help_test.Click
        On Error GoTo Erreur

        SendTVID(help_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub

    Private Sub setup_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setup_test.Click
        On Error GoTo Erreur

        SendTVID(setup_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:
    End Sub

    Private Sub del_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles del_test.Click
        On Error GoTo Erreur

        SendTVID(del_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub

    ''' <summary>
    ''' back_lab's text is sent. Note that back and backspace are separate keys, each with its own
    ''' label.
    ''' </summary>
    Private Sub back_test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles back_test.Click
        On Error GoTo Erreur

        SendTVID(back_lab.Text)
        GoTo suite

Erreur:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        FileClose(1)
suite:

    End Sub
End Class
