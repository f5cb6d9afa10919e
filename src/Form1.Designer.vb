<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
		Me.Centisecond1 = New System.Windows.Forms.TextBox()
		Me.Second1 = New System.Windows.Forms.TextBox()
		Me.Second2 = New System.Windows.Forms.TextBox()
		Me.Minute1 = New System.Windows.Forms.TextBox()
		Me.Minute2 = New System.Windows.Forms.TextBox()
		Me.Hour1 = New System.Windows.Forms.TextBox()
		Me.Hour2 = New System.Windows.Forms.TextBox()
		Me.TimingListBox = New System.Windows.Forms.ListBox()
		Me.StartButton = New System.Windows.Forms.Button()
		Me.ResetButton = New System.Windows.Forms.Button()
		Me.CaptureButton = New System.Windows.Forms.Button()
		Me.SaveButton = New System.Windows.Forms.Button()
		Me.SplitRadioButton = New System.Windows.Forms.RadioButton()
		Me.LapRadioButton = New System.Windows.Forms.RadioButton()
		Me.Colon2 = New System.Windows.Forms.Label()
		Me.Colon1 = New System.Windows.Forms.Label()
		Me.CopyrightLabel = New System.Windows.Forms.Label()
		Me.WebsiteLinkLabel = New System.Windows.Forms.LinkLabel()
		Me.Centisecond2 = New System.Windows.Forms.TextBox()
		Me.EmailLinkLabel = New System.Windows.Forms.LinkLabel()
		Me.AboutButton = New System.Windows.Forms.Button()
		Me.DisplayTimer = New System.Windows.Forms.Timer(Me.components)
		Me.DotLabel = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		'
		'Centisecond1
		'
		Me.Centisecond1.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.Centisecond1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Centisecond1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Centisecond1.Location = New System.Drawing.Point(407, 60)
		Me.Centisecond1.MaxLength = 2
		Me.Centisecond1.Name = "Centisecond1"
		Me.Centisecond1.ReadOnly = True
		Me.Centisecond1.Size = New System.Drawing.Size(21, 31)
		Me.Centisecond1.TabIndex = 1
		Me.Centisecond1.TabStop = False
		Me.Centisecond1.Text = "0"
		Me.Centisecond1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Second1
		'
		Me.Second1.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.Second1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Second1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Second1.Location = New System.Drawing.Point(356, 54)
		Me.Second1.MaxLength = 2
		Me.Second1.Name = "Second1"
		Me.Second1.ReadOnly = True
		Me.Second1.Size = New System.Drawing.Size(21, 38)
		Me.Second1.TabIndex = 2
		Me.Second1.TabStop = False
		Me.Second1.Text = "0"
		Me.Second1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Second2
		'
		Me.Second2.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.Second2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Second2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Second2.Location = New System.Drawing.Point(329, 54)
		Me.Second2.MaxLength = 2
		Me.Second2.Name = "Second2"
		Me.Second2.ReadOnly = True
		Me.Second2.Size = New System.Drawing.Size(21, 38)
		Me.Second2.TabIndex = 3
		Me.Second2.TabStop = False
		Me.Second2.Text = "0"
		Me.Second2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Minute1
		'
		Me.Minute1.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.Minute1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Minute1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Minute1.Location = New System.Drawing.Point(274, 54)
		Me.Minute1.MaxLength = 2
		Me.Minute1.Name = "Minute1"
		Me.Minute1.ReadOnly = True
		Me.Minute1.Size = New System.Drawing.Size(21, 38)
		Me.Minute1.TabIndex = 4
		Me.Minute1.TabStop = False
		Me.Minute1.Text = "0"
		Me.Minute1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Minute2
		'
		Me.Minute2.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.Minute2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Minute2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Minute2.Location = New System.Drawing.Point(247, 54)
		Me.Minute2.MaxLength = 2
		Me.Minute2.Name = "Minute2"
		Me.Minute2.ReadOnly = True
		Me.Minute2.Size = New System.Drawing.Size(21, 38)
		Me.Minute2.TabIndex = 5
		Me.Minute2.TabStop = False
		Me.Minute2.Text = "0"
		Me.Minute2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Hour1
		'
		Me.Hour1.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.Hour1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Hour1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Hour1.Location = New System.Drawing.Point(192, 54)
		Me.Hour1.MaxLength = 2
		Me.Hour1.Name = "Hour1"
		Me.Hour1.ReadOnly = True
		Me.Hour1.Size = New System.Drawing.Size(21, 38)
		Me.Hour1.TabIndex = 6
		Me.Hour1.TabStop = False
		Me.Hour1.Text = "0"
		Me.Hour1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Hour2
		'
		Me.Hour2.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.Hour2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Hour2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Hour2.Location = New System.Drawing.Point(165, 54)
		Me.Hour2.MaxLength = 2
		Me.Hour2.Name = "Hour2"
		Me.Hour2.ReadOnly = True
		Me.Hour2.Size = New System.Drawing.Size(21, 38)
		Me.Hour2.TabIndex = 7
		Me.Hour2.TabStop = False
		Me.Hour2.Text = "0"
		Me.Hour2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TimingListBox
		'
		Me.TimingListBox.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.TimingListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TimingListBox.FormattingEnabled = True
		Me.TimingListBox.ItemHeight = 20
		Me.TimingListBox.Location = New System.Drawing.Point(154, 104)
		Me.TimingListBox.Name = "TimingListBox"
		Me.TimingListBox.Size = New System.Drawing.Size(312, 224)
		Me.TimingListBox.TabIndex = 6
		'
		'StartButton
		'
		Me.StartButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.StartButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StartButton.Location = New System.Drawing.Point(472, 192)
		Me.StartButton.Name = "StartButton"
		Me.StartButton.Size = New System.Drawing.Size(136, 136)
		Me.StartButton.TabIndex = 0
		Me.StartButton.Text = "St&art"
		Me.StartButton.UseVisualStyleBackColor = True
		'
		'ResetButton
		'
		Me.ResetButton.Enabled = False
		Me.ResetButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ResetButton.ForeColor = System.Drawing.Color.Red
		Me.ResetButton.Location = New System.Drawing.Point(12, 104)
		Me.ResetButton.Name = "ResetButton"
		Me.ResetButton.Size = New System.Drawing.Size(136, 82)
		Me.ResetButton.TabIndex = 5
		Me.ResetButton.Text = "&Reset"
		Me.ResetButton.UseVisualStyleBackColor = True
		'
		'CaptureButton
		'
		Me.CaptureButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.CaptureButton.Enabled = False
		Me.CaptureButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CaptureButton.Location = New System.Drawing.Point(472, 104)
		Me.CaptureButton.Name = "CaptureButton"
		Me.CaptureButton.Size = New System.Drawing.Size(136, 82)
		Me.CaptureButton.TabIndex = 1
		Me.CaptureButton.Text = "&Capture time"
		Me.CaptureButton.UseVisualStyleBackColor = True
		'
		'SaveButton
		'
		Me.SaveButton.Enabled = False
		Me.SaveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SaveButton.Location = New System.Drawing.Point(12, 192)
		Me.SaveButton.Name = "SaveButton"
		Me.SaveButton.Size = New System.Drawing.Size(136, 136)
		Me.SaveButton.TabIndex = 2
		Me.SaveButton.Text = "&Save to file"
		Me.SaveButton.UseVisualStyleBackColor = True
		'
		'SplitRadioButton
		'
		Me.SplitRadioButton.Checked = True
		Me.SplitRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.SplitRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SplitRadioButton.Location = New System.Drawing.Point(12, 12)
		Me.SplitRadioButton.Name = "SplitRadioButton"
		Me.SplitRadioButton.Size = New System.Drawing.Size(136, 86)
		Me.SplitRadioButton.TabIndex = 3
		Me.SplitRadioButton.TabStop = True
		Me.SplitRadioButton.Text = "Split Timing Mode :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In this mode, clicking Capture timing Button does not change timing."
		Me.SplitRadioButton.UseVisualStyleBackColor = True
		'
		'LapRadioButton
		'
		Me.LapRadioButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.LapRadioButton.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.LapRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LapRadioButton.Location = New System.Drawing.Point(472, 12)
		Me.LapRadioButton.Name = "LapRadioButton"
		Me.LapRadioButton.Size = New System.Drawing.Size(136, 86)
		Me.LapRadioButton.TabIndex = 4
		Me.LapRadioButton.TabStop = True
		Me.LapRadioButton.Text = "Lap Timing Mode :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In this mode, clicking Capture timing Button changes timing to zero."
		Me.LapRadioButton.UseVisualStyleBackColor = True
		'
		'Colon2
		'
		Me.Colon2.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.Colon2.AutoSize = True
		Me.Colon2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Colon2.Location = New System.Drawing.Point(219, 57)
		Me.Colon2.Name = "Colon2"
		Me.Colon2.Size = New System.Drawing.Size(22, 31)
		Me.Colon2.TabIndex = 15
		Me.Colon2.Text = ":"
		Me.Colon2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Colon1
		'
		Me.Colon1.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.Colon1.AutoSize = True
		Me.Colon1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Colon1.Location = New System.Drawing.Point(301, 57)
		Me.Colon1.Name = "Colon1"
		Me.Colon1.Size = New System.Drawing.Size(22, 31)
		Me.Colon1.TabIndex = 16
		Me.Colon1.Text = ":"
		Me.Colon1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'CopyrightLabel
		'
		Me.CopyrightLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
		Me.CopyrightLabel.AutoSize = True
		Me.CopyrightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CopyrightLabel.Location = New System.Drawing.Point(431, 354)
		Me.CopyrightLabel.Name = "CopyrightLabel"
		Me.CopyrightLabel.Size = New System.Drawing.Size(71, 13)
		Me.CopyrightLabel.TabIndex = 9
		Me.CopyrightLabel.Text = "© Bravira Mibelio"
		Me.CopyrightLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CopyrightLabel.Visible = False
		'
		'WebsiteLinkLabel
		'
		Me.WebsiteLinkLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.WebsiteLinkLabel.AutoSize = True
		Me.WebsiteLinkLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.WebsiteLinkLabel.Location = New System.Drawing.Point(9, 354)
		Me.WebsiteLinkLabel.Name = "WebsiteLinkLabel"
		Me.WebsiteLinkLabel.Size = New System.Drawing.Size(183, 13)
		Me.WebsiteLinkLabel.TabIndex = 7
		Me.WebsiteLinkLabel.TabStop = True
		Me.WebsiteLinkLabel.Text = "https://stopwatch-dev.example/"
		Me.WebsiteLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.WebsiteLinkLabel.Visible = False
		'
		'Centisecond2
		'
		Me.Centisecond2.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.Centisecond2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Centisecond2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Centisecond2.Location = New System.Drawing.Point(434, 60)
		Me.Centisecond2.MaxLength = 2
		Me.Centisecond2.Name = "Centisecond2"
		Me.Centisecond2.ReadOnly = True
		Me.Centisecond2.Size = New System.Drawing.Size(21, 31)
		Me.Centisecond2.TabIndex = 21
		Me.Centisecond2.TabStop = False
		Me.Centisecond2.Text = "0"
		Me.Centisecond2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'EmailLinkLabel
		'
		Me.EmailLinkLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.EmailLinkLabel.AutoSize = True
		Me.EmailLinkLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EmailLinkLabel.Location = New System.Drawing.Point(508, 354)
		Me.EmailLinkLabel.Name = "EmailLinkLabel"
		Me.EmailLinkLabel.Size = New System.Drawing.Size(100, 13)
		Me.EmailLinkLabel.TabIndex = 8
		Me.EmailLinkLabel.TabStop = True
		Me.EmailLinkLabel.Text = "contact@stopwatch-dev.example"
		Me.EmailLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.EmailLinkLabel.Visible = False
		'
		'AboutButton
		'
		Me.AboutButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
		Me.AboutButton.Location = New System.Drawing.Point(272, 344)
		Me.AboutButton.Name = "AboutButton"
		Me.AboutButton.Size = New System.Drawing.Size(75, 23)
		Me.AboutButton.TabIndex = 6
		Me.AboutButton.Text = "About"
		Me.AboutButton.UseVisualStyleBackColor = True
		'
		'DisplayTimer
		'
		Me.DisplayTimer.Interval = 60
		'
		'DotLabel
		'
		Me.DotLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
		Me.DotLabel.AutoSize = True
		Me.DotLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DotLabel.Location = New System.Drawing.Point(383, 63)
		Me.DotLabel.Name = "DotLabel"
		Me.DotLabel.Size = New System.Drawing.Size(18, 25)
		Me.DotLabel.TabIndex = 22
		Me.DotLabel.Text = "."
		Me.DotLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Form1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(620, 372)
		Me.Controls.Add(Me.DotLabel)
		Me.Controls.Add(Me.AboutButton)
		Me.Controls.Add(Me.EmailLinkLabel)
		Me.Controls.Add(Me.Centisecond2)
		Me.Controls.Add(Me.WebsiteLinkLabel)
		Me.Controls.Add(Me.SaveButton)
		Me.Controls.Add(Me.Colon1)
		Me.Controls.Add(Me.Colon2)
		Me.Controls.Add(Me.LapRadioButton)
		Me.Controls.Add(Me.SplitRadioButton)
		Me.Controls.Add(Me.CopyrightLabel)
		Me.Controls.Add(Me.CaptureButton)
		Me.Controls.Add(Me.ResetButton)
		Me.Controls.Add(Me.StartButton)
		Me.Controls.Add(Me.TimingListBox)
		Me.Controls.Add(Me.Hour2)
		Me.Controls.Add(Me.Hour1)
		Me.Controls.Add(Me.Minute2)
		Me.Controls.Add(Me.Minute1)
		Me.Controls.Add(Me.Second2)
		Me.Controls.Add(Me.Second1)
		Me.Controls.Add(Me.Centisecond1)
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "Form1"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents Centisecond1 As System.Windows.Forms.TextBox 'First Digit of Centisecond
	Friend WithEvents Second1 As System.Windows.Forms.TextBox 'First Digit of Second
	Friend WithEvents Second2 As System.Windows.Forms.TextBox 'Second Digit of Second
	Friend WithEvents Minute1 As System.Windows.Forms.TextBox 'First Digit of Minute
	Friend WithEvents Minute2 As System.Windows.Forms.TextBox 'Second Digit of Minute
	Friend WithEvents Hour1 As System.Windows.Forms.TextBox 'First Digit of Hour
	Friend WithEvents Hour2 As System.Windows.Forms.TextBox 'Second Digit of Hour
	Friend WithEvents TimingListBox As System.Windows.Forms.ListBox 'List Box which will contain list of captured time
	Friend WithEvents StartButton As System.Windows.Forms.Button 'Start Button
	Friend WithEvents ResetButton As System.Windows.Forms.Button 'Reset Button
	Friend WithEvents CaptureButton As System.Windows.Forms.Button 'Capture Timing Button
	Friend WithEvents SaveButton As System.Windows.Forms.Button 'Save to file Button
	Friend WithEvents SplitRadioButton As System.Windows.Forms.RadioButton 'Timing Mode Select Radio Button
	Friend WithEvents LapRadioButton As System.Windows.Forms.RadioButton 'Timing Mode Select Radio Button
	Friend WithEvents Colon2 As System.Windows.Forms.Label 'Colon(:) separating Minute from Hour
	Friend WithEvents Colon1 As System.Windows.Forms.Label 'Colon(:) separating Second from Minute
	Friend WithEvents CopyrightLabel As System.Windows.Forms.Label 'Copyright Label
	Friend WithEvents WebsiteLinkLabel As System.Windows.Forms.LinkLabel 'Website Link
	Friend WithEvents Centisecond2 As System.Windows.Forms.TextBox 'Second Digit of Centisecond
	Friend WithEvents EmailLinkLabel As System.Windows.Forms.LinkLabel 'Email Label
	Friend WithEvents AboutButton As System.Windows.Forms.Button 'Show About Button
	Friend WithEvents DisplayTimer As System.Windows.Forms.Timer 'Display Timer
	Friend WithEvents DotLabel As System.Windows.Forms.Label

End Class
