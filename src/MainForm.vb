' A stopwatch form: a Stopwatch measures time, DisplayTimer copies its elapsed value into eight
' single-digit text boxes, Capture appends formatted entries to TimingListBox, and Save appends
' that list to a dated text file on a worker thread. Start toggles between running and paused, and
' Capture works only while running. The running and saving flags and the entry counter are shared
' across the handlers. Reset returns every control and counter to its starting state.
Imports System.IO

Imports System.Threading

Public Class MainForm
    ''' <summary>
    ''' Toggled by StartButton_Click and cleared by ResetButton_Click; it decides whether the next
    ''' Start click pauses or resumes.
    ''' </summary>
    Dim running As Boolean = False
    ''' <summary>
    ''' True from a Save click until the UI-thread callback finishes, so Start and Capture do not
    ''' re-enable Reset or Save in the meantime.
    ''' </summary>
    Dim saving As Boolean = False
    Private ReadOnly stopWatch As Stopwatch = New Stopwatch
    ''' <summary>
    ''' Scratch value shared by the tick and capture handlers; each of them refreshes it from
    ''' stopWatch before reading it.
    ''' </summary>
    Dim ts As TimeSpan
    ''' <summary>
    ''' Entry number shown in the list, kept in the range 1 to 999 by CaptureButton_Click.
    ''' </summary>
    Dim timingListBoxValue As UInt16 = 1


    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Title is the assembly name plus major.minor only, so version 2.3.x shows as "name 2.3".
        Me.Text = My.Application.Info.AssemblyName + " " + My.Application.Info.Version.Major.ToString() + "." + My.Application.Info.Version.Minor.ToString
        Dim emailLinkLabelToolTip As New ToolTip
        emailLinkLabelToolTip.SetToolTip(EmailLinkLabel, "Copy to clipboard")
        emailLinkLabelToolTip.ShowAlways = True

        Dim websiteLinkLabelToolTip As New ToolTip
        websiteLinkLabelToolTip.SetToolTip(WebsiteLinkLabel, "Go to the developer's website")
        websiteLinkLabelToolTip.ShowAlways = True
    End Sub

    Private Sub TextBox_GotFocus(sender As Object, e As EventArgs) Handles Centisecond2.GotFocus, Second2.GotFocus, Minute2.GotFocus, Hour2.GotFocus, Centisecond1.GotFocus, Second1.GotFocus, Minute1.GotFocus, Hour1.GotFocus
        ' Moves focus straight to the Start button, so the digit boxes never keep focus or a
        ' caret.
        StartButton.Focus()
    End Sub

    Private Sub EmailLinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles EmailLinkLabel.LinkClicked
        Clipboard.SetText(EmailLinkLabel.Text)
    End Sub

    Private Sub WebsiteLinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles WebsiteLinkLabel.LinkClicked
        ' Hands the label text to the shell, which opens it with the default handler for that
        ' address.
        Process.Start(WebsiteLinkLabel.Text)
    End Sub

    Private Sub DisplayTimer_Tick(sender As Object, e As EventArgs) Handles DisplayTimer.Tick
        ts = stopWatch.Elapsed

        ' Milliseconds divided by 10 gives centiseconds; for 1:02:03.456, 456 \ 10 = 45, so
        ' Centisecond1 shows "4" and Centisecond2 shows "5".
        Dim centisecondString As String = String.Format("{0:00}", ts.Milliseconds \ 10)
        Centisecond2.Text = GetChar(centisecondString, 2)
        Centisecond1.Text = GetChar(centisecondString, 1)

        Dim secondString As String = String.Format("{0:00}", ts.Seconds)
        ' Here the suffix-1 box gets the units digit, so 03 seconds sets Second1 to "3" and
        ' Second2 to "0".
        Second1.Text = GetChar(secondString, 2)
        Second2.Text = GetChar(secondString, 1)

        Dim minuteString As String = String.Format("{0:00}", ts.Minutes)
        Minute1.Text = GetChar(minuteString, 2)
        Minute2.Text = GetChar(minuteString, 1)

        ' Whole hours, days included, so the two hour digits count up to 99.
        Dim hourString As String = String.Format("{0:00}", ts.Days * 24 + ts.Hours)
        Hour1.Text = GetChar(hourString, 2)
        Hour2.Text = GetChar(hourString, 1)

        ' After 100 whole hours the two hour digits would overflow, so the stopwatch restarts from
        ' zero and keeps running.
        If ts.TotalHours >= 100 Then
            stopWatch.Reset()
            stopWatch.Start()
        End If
    End Sub


    Private Sub SplitRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles SplitRadioButton.CheckedChanged
        ' Bold marks the mode that is chosen; each branch sets both buttons, so exactly one of
        ' them is bold.
        If SplitRadioButton.Checked = True Then
            SplitRadioButton.Font = New Font(SplitRadioButton.Font.Name, SplitRadioButton.Font.Size, FontStyle.Bold)
            LapRadioButton.Font = New Font(LapRadioButton.Font.Name, LapRadioButton.Font.Size, FontStyle.Regular)
        Else
            LapRadioButton.Font = New Font(LapRadioButton.Font.Name, LapRadioButton.Font.Size, FontStyle.Bold)
            SplitRadioButton.Font = New Font(SplitRadioButton.Font.Name, SplitRadioButton.Font.Size, FontStyle.Regular)
        End If
    End Sub


    Private Sub StartButton_Click(sender As Object, e As EventArgs) Handles StartButton.Click
        If running = True Then
            ' Pausing stops the count and the display, and disables Capture. The mode buttons stay
            ' disabled until Reset.
            stopWatch.Stop()
            DisplayTimer.Enabled = False
            StartButton.Text = "St&art"

            CaptureButton.Enabled = False

            running = False
        Else
            ' Starting locks the mode buttons, so Split or Lap cannot change while the list is
            ' being filled.
            stopWatch.Start()
            DisplayTimer.Enabled = True
            StartButton.Text = "P&ause"
            ' Reset stays disabled while a save is still writing.
            ResetButton.Enabled = Not saving
            CaptureButton.Enabled = True
            SplitRadioButton.Enabled = False
            LapRadioButton.Enabled = False

            running = True
        End If
    End Sub


    Private Sub CaptureButton_Click(sender As Object, e As EventArgs) Handles CaptureButton.Click
        ts = stopWatch.Elapsed

        ' Entries use the same hours, days included, as the display; entry 1 at 1:02:03.456 reads
        ' "001.          01     :     02     :     03  .  45".
        TimingListBox.Items.Add(String.Format("{0:000}", timingListBoxValue) + ".          " + String.Format("{0:00}", ts.Days * 24 + ts.Hours) + "     :     " + String.Format("{0:00}", ts.Minutes) + "     :     " + String.Format("{0:00}", ts.Seconds) + "  .  " + String.Format("{0:00}", ts.Milliseconds \ 10))

        SaveButton.Enabled = Not saving
        ' Moves the selection forward one row, onto the entry just appended when the previous
        ' newest entry was selected.
        TimingListBox.SelectedIndex += 1
        timingListBoxValue += 1
        ' Numbering wraps from 999 back to 1, so the three-digit field never widens.
        If timingListBoxValue = 1000 Then
            timingListBoxValue = 1
        End If

        ' In Lap mode the stopwatch restarts at each capture, so each entry is the time since the
        ' previous capture. In Split mode the entries stay cumulative.
        If LapRadioButton.Checked = True Then
            stopWatch.Reset()
            stopWatch.Start()
        End If
    End Sub


    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        ' Reset and Save are blocked while the file is written, because they would change the list
        ' the worker reads.
        saving = True
        SaveButton.Enabled = False

        ResetButton.Enabled = False

        ' The last index is fixed here on the UI thread before the worker starts. Entries captured
        ' during the save fall beyond it, so they are neither written nor removed.
        Dim timingListBoxEndNum As Integer

        timingListBoxEndNum = TimingListBox.Items.Count - 1

        Dim workerThread As New Thread(Sub()
                                           ' Joined with no padding, the name is the application
                                           ' title followed by year-month-day. Single-digit months
                                           ' and days are written with one digit.
                                           Dim savePathParts(0 To 9) As String
                                           savePathParts(0) = My.Application.Info.DirectoryPath
                                           savePathParts(1) = "\"
                                           savePathParts(2) = My.Application.Info.Title
                                           savePathParts(3) = " "
                                           savePathParts(4) = Today.Year.ToString
                                           savePathParts(5) = "-"
                                           savePathParts(6) = Today.Month.ToString
                                           savePathParts(7) = "-"
                                           savePathParts(8) = Today.Day.ToString
                                           savePathParts(9) = ".txt"

                                           Dim saveError As Exception = Nothing
                                           Try
                                               ' The second argument opens the file in append mode,
                                               ' so every save on the same day adds a new block to
                                               ' one file.
                                               Using sw As New System.IO.StreamWriter(String.Concat(savePathParts), True)
                                                   sw.WriteLine(Environment.NewLine)

                                                   sw.WriteLine("--------------------------------------------------------------------------------")
                                                   sw.WriteLine("This text file was auto-generated by aStopwatch developed by Example Developer." + Environment.NewLine)
                                                   sw.WriteLine("Your system time was " + TimeOfDay + Environment.NewLine + "Your system date was " + Date.Today)

                                                   sw.WriteLine("--------------------------------------------------------------------------------")
                                                   ' The mode is read at save time. The mode buttons
                                                   ' are locked once timing starts, so it matches how
                                                   ' the entries were captured.
                                                   If SplitRadioButton.Checked = True Then
                                                       sw.WriteLine("Split Timing Mode was used.")
                                                   Else
                                                       sw.WriteLine("Lap Timing Mode was used.")
                                                   End If

                                                   sw.WriteLine("--------------------------------------------------------------------------------")
                                                   sw.WriteLine("Timing List")
                                                   sw.WriteLine("--------------------------------------------------------------------------------")

                                                   ' Writes entries 0 through the fixed last index,
                                                   ' each preceded by a blank line.
                                                   For i = 0 To timingListBoxEndNum Step 1
                                                       sw.WriteLine(Environment.NewLine + TimingListBox.Items.Item(i).ToString)
                                                   Next

                                                   sw.WriteLine(Environment.NewLine + "--------------------------------------------------------------------------------" + Environment.NewLine + Environment.NewLine)
                                               End Using
                                           Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
                                               ' Only file-system and permission errors are caught.
                                               ' The error is held and reported on the UI thread
                                               ' instead of from the worker.
                                               saveError = ex
                                           End Try


                                           ' Runs on the UI thread. After a save it removes only the
                                           ' saved entries from the top, so captures made during the
                                           ' save stay in the list. A failed save keeps them all.
                                           Me.Invoke(New MethodInvoker(Sub()
                                                                           If saveError Is Nothing Then
                                                                               For i = 0 To timingListBoxEndNum Step 1
                                                                                   ' Always removes index 0, so the saved entries come
                                                                                   ' off the top in order, once per saved entry.
                                                                                   TimingListBox.Items.RemoveAt(0)
                                                                               Next
                                                                           Else
                                                                               MessageBox.Show(Me, saveError.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                                           End If

                                                                           saving = False
                                                                           ResetButton.Enabled = True
                                                                           ' Save is enabled again only if captures made during
                                                                           ' the save remain in the list.
                                                                           SaveButton.Enabled = TimingListBox.Items.Count > 0
                                                                           ' Numbering restarts at 1 once the list is empty. Entries
                                                                           ' captured during the save keep theirs and the next
                                                                           ' capture follows on.
                                                                           If TimingListBox.Items.Count = 0 Then
                                                                               timingListBoxValue = 1
                                                                           End If
                                                                       End Sub))
                                       End Sub)
        workerThread.Start()
    End Sub


    ''' <summary>
    ''' Returns everything to its first state: the time is zero, the display is stopped and shows
    ''' zeros, the list is empty, numbering is back at 1, and the mode buttons are unlocked.
    ''' </summary>
    Private Sub ResetButton_Click(sender As Object, e As EventArgs) Handles ResetButton.Click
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

        ' Capture, Save and Reset are disabled until the next Start. Start re-enables Capture and
        ' Reset, and the first capture re-enables Save.
        ResetButton.Enabled = False
        CaptureButton.Enabled = False
        SaveButton.Enabled = False
        SplitRadioButton.Enabled = True
        LapRadioButton.Enabled = True

        running = False

        TimingListBox.Items.Clear()
        timingListBoxValue = 1
    End Sub
End Class
