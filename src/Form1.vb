''' <summary>
''' A stopwatch form that shows elapsed time as eight single-digit text boxes, refreshed by a
''' display timer reading one shared Stopwatch, and records captured times into a numbered list that
''' can be appended to a text file in the user's Documents folder. Start toggles between running and
''' paused, and Capture records the current elapsed time; in lap mode Capture also restarts the
''' count from zero, while split mode lets it keep accumulating. The split/lap choice is locked once
''' timing starts and is unlocked only by Reset, which also zeroes the display and clears the list.
''' Saving empties the list and restarts numbering at 1 but leaves the stopwatch as it was.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' True only while counting; a pause sets it False but keeps the elapsed time, so the next
    ''' Start resumes from there.
    ''' </summary>
    Dim running As Boolean = False
    Dim aboutShown As Boolean = False
    Dim stopWatch As New Stopwatch
    ''' <summary>
    ''' Shared by the tick and capture handlers, each of which refreshes it from Elapsed before use.
    ''' </summary>
    Dim ts As TimeSpan
    ''' <summary>
    ''' Number given to the next captured entry, kept between 1 and 999 by the wrap in
    ''' CaptureButton_Click; Save and Reset set it back to 1.
    ''' </summary>
    Dim timingListBoxValue As UShort = 1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only the major and minor version parts appear in the title; build and revision are left
        ' out.
        Text = My.Application.Info.AssemblyName & " " & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString

        Dim emailToolTip As New ToolTip
        emailToolTip.SetToolTip(EmailLinkLabel, "Copy to clipboard")
        ' ShowAlways lets the tip appear even when the form is not the active window.
        emailToolTip.ShowAlways = True

        Dim websiteToolTip As New ToolTip
        websiteToolTip.SetToolTip(WebsiteLinkLabel, "Go to the developer's website")
        websiteToolTip.ShowAlways = True

    End Sub

    Private Sub TextBox_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Centisecond1.GotFocus, Centisecond2.GotFocus, Hour1.GotFocus, Hour2.GotFocus, _
        Minute1.GotFocus, Minute2.GotFocus, Second1.GotFocus, Second2.GotFocus

        ' The digit boxes are for display only, so any focus they get is handed straight to the
        ' Start button.
        StartButton.Focus()

    End Sub

    Private Sub EmailLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles EmailLinkLabel.LinkClicked

        Clipboard.SetText(EmailLinkLabel.Text)

    End Sub

    Private Sub WebsiteLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WebsiteLinkLabel.LinkClicked

        System.Diagnostics.Process.Start(WebsiteLinkLabel.Text)

    End Sub

    Private Sub DisplayTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayTimer.Tick

        ts = stopWatch.Elapsed
        ' Elapsed was read once above, so every digit comes from the same instant. Each value is
        ' padded to two digits and split with the 1-based GetChar. For example, 234 ms gives 23
        ' centiseconds, so Centisecond1 shows "2" and Centisecond2 shows "3". For seconds and
        ' minutes, the box numbered 1 takes the ones digit instead.
        Centisecond2.Text = GetChar(String.Format("{0:00}", ts.Milliseconds \ 10), 2)
        Centisecond1.Text = GetChar(String.Format("{0:00}", ts.Milliseconds \ 10), 1)
        Second1.Text = GetChar(String.Format("{0:00}", ts.Seconds), 2)
        Second2.Text = GetChar(String.Format("{0:00}", ts.Seconds), 1)
        Minute1.Text = GetChar(String.Format("{0:00}", ts.Minutes), 2)
        Minute2.Text = GetChar(String.Format("{0:00}", ts.Minutes), 1)
        ' Whole hours, days included, so the two hour digits count up to 99.
        Hour1.Text = GetChar(String.Format("{0:00}", ts.Days * 24 + ts.Hours), 2)
        Hour2.Text = GetChar(String.Format("{0:00}", ts.Days * 24 + ts.Hours), 1)

        ' The hour display has only two digits, so at 100 hours the count restarts from zero and
        ' keeps running.
        If ts.TotalHours >= 100 Then
            stopWatch.Reset()
            stopWatch.Start()
        End If

    End Sub

    Private Sub SplitRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplitRadioButton.CheckedChanged

        If SplitRadioButton.Checked Then

            ' A new Font is built each time because a Font's style cannot be changed in place.
            SplitRadioButton.Font = New System.Drawing.Font(SplitRadioButton.Font.Name, SplitRadioButton.Font.Size, System.Drawing.FontStyle.Bold)
            LapRadioButton.Font = New System.Drawing.Font(LapRadioButton.Font.Name, LapRadioButton.Font.Size, System.Drawing.FontStyle.Regular)

        Else

            LapRadioButton.Font = New System.Drawing.Font(LapRadioButton.Font.Name, LapRadioButton.Font.Size, System.Drawing.FontStyle.Bold)
            SplitRadioButton.Font = New System.Drawing.Font(SplitRadioButton.Font.Name, SplitRadioButton.Font.Size, System.Drawing.FontStyle.Regular)

        End If

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click

        If running Then

            ' Stop keeps Elapsed, and Reset stays enabled, so a paused run can be resumed or
            ' cleared.
            stopWatch.Stop()
            DisplayTimer.Enabled = False
            StartButton.Text = "St&art"
            CaptureButton.Enabled = False
            running = False

        Else

            stopWatch.Start()
            DisplayTimer.Enabled = True
            StartButton.Text = "P&ause"
            ResetButton.Enabled = True
            CaptureButton.Enabled = True
            ' The mode is locked during a run because lap mode resets the stopwatch on every
            ' capture.
            SplitRadioButton.Enabled = False
            LapRadioButton.Enabled = False
            running = True

        End If

    End Sub

    Private Sub CaptureButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaptureButton.Click

        ts = stopWatch.Elapsed
        ' For example, the 5th capture at 1 h 2 min 3.45 s gives "005." followed by the spaced
        ' fields 01 : 02 : 03 . 45.
        TimingListBox.Items.Add(String.Format("{0:000}", timingListBoxValue) & ".          " & String.Format("{0:00}", ts.Days * 24 + ts.Hours) & "     :     " & _
                String.Format("{0:00}", ts.Minutes) & "     :     " & String.Format("{0:00}", ts.Seconds) & "  .  " & String.Format("{0:00}", ts.Milliseconds \ 10))
        SaveButton.Enabled = True
        ' Moves the selection down one row; on a new list it goes from -1 to 0, so each new entry
        ' is selected in turn.
        TimingListBox.SelectedIndex += 1
        timingListBoxValue += 1
        If timingListBoxValue = 1000 Then
            timingListBoxValue = 1
        End If

        ' In lap mode each entry measures only the interval since the previous capture; in split
        ' mode entries stay cumulative.
        If LapRadioButton.Checked Then
            stopWatch.Reset()
            stopWatch.Start()
        End If

    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        Dim timingListBoxItem As String
        Dim usedSuffix As String = " was used."
        Dim horizontalBar As String = "--------------------------------------------------------------------------------"

        If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\aStopwatch") Then
            System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\aStopwatch")
        End If

        ' The second argument True opens the file for appending, so every save on the same day
        ' adds a new block to one file. The month and day are written without zero padding.
        Using writer As New System.IO.StreamWriter(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\aStopwatch\" & My.Application.Info.Title & " " & Today.Year.ToString & "-" & Today.Month.ToString & "-" & Today.Day.ToString & ".txt", True)
            writer.WriteLine(System.Environment.NewLine)
            writer.WriteLine(horizontalBar)
            writer.WriteLine("This text file was auto-generated by aStopwatch developed by Bravira Mibelio." & System.Environment.NewLine)
            writer.WriteLine("Your system time was " & TimeOfDay & System.Environment.NewLine & "Your system date was " & Date.Today)
            writer.WriteLine(horizontalBar)
            If SplitRadioButton.Checked Then
                writer.WriteLine("Split Timing Mode" & usedSuffix)
            Else
                writer.WriteLine("Lap Timing Mode" & usedSuffix)
            End If
            writer.WriteLine(horizontalBar)
            writer.WriteLine("Timing List")
            writer.WriteLine(horizontalBar)
            ' Every item was added as a string by CaptureButton_Click, so the loop variable can be
            ' typed String.
            For Each timingListBoxItem In TimingListBox.Items
                writer.WriteLine(System.Environment.NewLine & timingListBoxItem)
            Next
            writer.WriteLine(System.Environment.NewLine & horizontalBar & System.Environment.NewLine & System.Environment.NewLine)
        End Using

        TimingListBox.Items.Clear()
        timingListBoxValue = 1
        SaveButton.Enabled = False

    End Sub

    Private Sub ResetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetButton.Click

        ' The display timer is switched off here, so the digit boxes would keep their old values
        ' unless they are set to zero by hand.
        stopWatch.Reset()
        DisplayTimer.Enabled = False
        Centisecond2.Text = "0"
        Centisecond1.Text = "0"
        Second1.Text = "0"
        Second2.Text = "0"
        Minute1.Text = "0"
        Minute2.Text = "0"
        Hour1.Text = "0"
        Hour2.Text = "0"
        StartButton.Text = "St&art"
        ResetButton.Enabled = False
        CaptureButton.Enabled = False
        SaveButton.Enabled = False
        SplitRadioButton.Enabled = True
        LapRadioButton.Enabled = True
        running = False
        TimingListBox.Items.Clear()
        timingListBoxValue = 1

    End Sub

    Private Sub AboutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutButton.Click

        ' Each click flips the three about labels between shown and hidden.
        If aboutShown Then

            WebsiteLinkLabel.Visible = False
            CopyrightLabel.Visible = False
            EmailLinkLabel.Visible = False
            aboutShown = False

        Else

            WebsiteLinkLabel.Visible = True
            CopyrightLabel.Visible = True
            EmailLinkLabel.Visible = True
            aboutShown = True

        End If

    End Sub

End Class
