<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfrmSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sfrmSettings))
        Me.tbSettings = New System.Windows.Forms.TabControl
        Me.tpBuzzerPitch = New System.Windows.Forms.TabPage
        Me.bnOK = New System.Windows.Forms.Button
        Me.TBV = New System.Windows.Forms.Label
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.tpLCDBacklight = New System.Windows.Forms.TabPage
        Me.TBV1 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.Label5 = New System.Windows.Forms.Label
        Me.tpAutoPowerOff = New System.Windows.Forms.TabPage
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.TBV2 = New System.Windows.Forms.Label
        Me.TrackBar3 = New System.Windows.Forms.TrackBar
        Me.Label6 = New System.Windows.Forms.Label
        Me.tpSetRTC = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.tpDeletion = New System.Windows.Forms.TabPage
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label9 = New System.Windows.Forms.Label
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.TrackBar4 = New System.Windows.Forms.TrackBar
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TBV3 = New System.Windows.Forms.Label
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.TrackBar5 = New System.Windows.Forms.TrackBar
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbbCOMPorts = New System.Windows.Forms.ComboBox
        Me.tbPassword = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label7 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.tbSettings.SuspendLayout()
        Me.tpBuzzerPitch.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpLCDBacklight.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpAutoPowerOff.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSetRTC.SuspendLayout()
        Me.tpDeletion.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbSettings
        '
        Me.tbSettings.Controls.Add(Me.tpBuzzerPitch)
        Me.tbSettings.Controls.Add(Me.tpLCDBacklight)
        Me.tbSettings.Controls.Add(Me.tpAutoPowerOff)
        Me.tbSettings.Controls.Add(Me.tpSetRTC)
        Me.tbSettings.Controls.Add(Me.tpDeletion)
        Me.tbSettings.Controls.Add(Me.TabPage2)
        Me.tbSettings.Controls.Add(Me.TabPage3)
        Me.tbSettings.Font = New System.Drawing.Font("Arial", 9.25!)
        Me.tbSettings.ItemSize = New System.Drawing.Size(91, 24)
        Me.tbSettings.Location = New System.Drawing.Point(6, 38)
        Me.tbSettings.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbSettings.Name = "tbSettings"
        Me.tbSettings.SelectedIndex = 0
        Me.tbSettings.Size = New System.Drawing.Size(553, 140)
        Me.tbSettings.TabIndex = 0
        '
        'tpBuzzerPitch
        '
        Me.tpBuzzerPitch.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.tpBuzzerPitch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpBuzzerPitch.CausesValidation = False
        Me.tpBuzzerPitch.Controls.Add(Me.bnOK)
        Me.tpBuzzerPitch.Controls.Add(Me.TBV)
        Me.tpBuzzerPitch.Controls.Add(Me.TrackBar1)
        Me.tpBuzzerPitch.Controls.Add(Me.Label2)
        Me.tpBuzzerPitch.Location = New System.Drawing.Point(4, 28)
        Me.tpBuzzerPitch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tpBuzzerPitch.Name = "tpBuzzerPitch"
        Me.tpBuzzerPitch.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tpBuzzerPitch.Size = New System.Drawing.Size(545, 108)
        Me.tpBuzzerPitch.TabIndex = 0
        Me.tpBuzzerPitch.Text = "Buzzer Pitch"
        '
        'bnOK
        '
        Me.bnOK.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.bnOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.bnOK.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bnOK.Location = New System.Drawing.Point(442, 54)
        Me.bnOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bnOK.Name = "bnOK"
        Me.bnOK.Size = New System.Drawing.Size(92, 34)
        Me.bnOK.TabIndex = 51
        Me.bnOK.Text = "Test"
        Me.bnOK.UseVisualStyleBackColor = False
        '
        'TBV
        '
        Me.TBV.BackColor = System.Drawing.Color.Gold
        Me.TBV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBV.Location = New System.Drawing.Point(394, 14)
        Me.TBV.Name = "TBV"
        Me.TBV.Size = New System.Drawing.Size(42, 20)
        Me.TBV.TabIndex = 50
        Me.TBV.Text = "118"
        Me.TBV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBar1.LargeChange = 10
        Me.TrackBar1.Location = New System.Drawing.Point(21, 38)
        Me.TrackBar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TrackBar1.Maximum = 255
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(415, 50)
        Me.TrackBar1.TabIndex = 49
        Me.TrackBar1.TickFrequency = 20
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar1.Value = 118
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(33, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(344, 16)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Buzzer Pitch of Keypad :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tpLCDBacklight
        '
        Me.tpLCDBacklight.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.tpLCDBacklight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpLCDBacklight.Controls.Add(Me.TBV1)
        Me.tpLCDBacklight.Controls.Add(Me.CheckBox1)
        Me.tpLCDBacklight.Controls.Add(Me.TrackBar2)
        Me.tpLCDBacklight.Controls.Add(Me.Label5)
        Me.tpLCDBacklight.Location = New System.Drawing.Point(4, 28)
        Me.tpLCDBacklight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tpLCDBacklight.Name = "tpLCDBacklight"
        Me.tpLCDBacklight.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tpLCDBacklight.Size = New System.Drawing.Size(545, 108)
        Me.tpLCDBacklight.TabIndex = 1
        Me.tpLCDBacklight.Text = "LCD Backlight"
        '
        'TBV1
        '
        Me.TBV1.BackColor = System.Drawing.Color.Gold
        Me.TBV1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBV1.Location = New System.Drawing.Point(400, 13)
        Me.TBV1.Name = "TBV1"
        Me.TBV1.Size = New System.Drawing.Size(44, 20)
        Me.TBV1.TabIndex = 53
        Me.TBV1.Text = "10"
        Me.TBV1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(400, 52)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(92, 20)
        Me.CheckBox1.TabIndex = 52
        Me.CheckBox1.Text = "Always ON"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TrackBar2
        '
        Me.TrackBar2.AutoSize = False
        Me.TrackBar2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBar2.Location = New System.Drawing.Point(23, 35)
        Me.TrackBar2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TrackBar2.Maximum = 99
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(364, 62)
        Me.TrackBar2.TabIndex = 51
        Me.TrackBar2.TickFrequency = 10
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar2.Value = 10
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(34, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(353, 16)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "Light On Time Interval (Seconds) :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tpAutoPowerOff
        '
        Me.tpAutoPowerOff.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.tpAutoPowerOff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpAutoPowerOff.Controls.Add(Me.CheckBox2)
        Me.tpAutoPowerOff.Controls.Add(Me.TBV2)
        Me.tpAutoPowerOff.Controls.Add(Me.TrackBar3)
        Me.tpAutoPowerOff.Controls.Add(Me.Label6)
        Me.tpAutoPowerOff.Location = New System.Drawing.Point(4, 28)
        Me.tpAutoPowerOff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tpAutoPowerOff.Name = "tpAutoPowerOff"
        Me.tpAutoPowerOff.Size = New System.Drawing.Size(545, 108)
        Me.tpAutoPowerOff.TabIndex = 2
        Me.tpAutoPowerOff.Text = "Auto Power Off"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(304, 18)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(70, 20)
        Me.CheckBox2.TabIndex = 52
        Me.CheckBox2.Text = "Disable"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TBV2
        '
        Me.TBV2.BackColor = System.Drawing.Color.Gold
        Me.TBV2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBV2.Location = New System.Drawing.Point(176, 18)
        Me.TBV2.Name = "TBV2"
        Me.TBV2.Size = New System.Drawing.Size(38, 20)
        Me.TBV2.TabIndex = 51
        Me.TBV2.Text = "10"
        Me.TBV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar3
        '
        Me.TrackBar3.AutoSize = False
        Me.TrackBar3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBar3.Location = New System.Drawing.Point(36, 45)
        Me.TrackBar3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TrackBar3.Maximum = 99
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(468, 48)
        Me.TrackBar3.TabIndex = 50
        Me.TrackBar3.TickFrequency = 10
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar3.Value = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(93, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 16)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Minutes :"
        '
        'tpSetRTC
        '
        Me.tpSetRTC.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.tpSetRTC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tpSetRTC.Controls.Add(Me.Label4)
        Me.tpSetRTC.Location = New System.Drawing.Point(4, 28)
        Me.tpSetRTC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tpSetRTC.Name = "tpSetRTC"
        Me.tpSetRTC.Size = New System.Drawing.Size(545, 108)
        Me.tpSetRTC.TabIndex = 3
        Me.tpSetRTC.Text = "Set R.T.C."
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(14, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(509, 35)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "2009/04/01 10:10:01"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tpDeletion
        '
        Me.tpDeletion.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.tpDeletion.Controls.Add(Me.CheckBox3)
        Me.tpDeletion.Location = New System.Drawing.Point(4, 28)
        Me.tpDeletion.Name = "tpDeletion"
        Me.tpDeletion.Size = New System.Drawing.Size(545, 108)
        Me.tpDeletion.TabIndex = 4
        Me.tpDeletion.Text = "Deletion"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(28, 48)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(411, 19)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.Text = "Deletion data from BCP-8000 memory after data transmission to PC."
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.CheckBox4)
        Me.TabPage2.Controls.Add(Me.TrackBar4)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(545, 108)
        Me.TabPage2.TabIndex = 5
        Me.TabPage2.Text = "Prompting"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Gold
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(388, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 20)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "300"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.Color.Black
        Me.CheckBox4.Location = New System.Drawing.Point(405, 56)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(74, 20)
        Me.CheckBox4.TabIndex = 56
        Me.CheckBox4.Text = "Disable"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'TrackBar4
        '
        Me.TrackBar4.AutoSize = False
        Me.TrackBar4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBar4.Location = New System.Drawing.Point(28, 39)
        Me.TrackBar4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TrackBar4.Maximum = 9999
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Size = New System.Drawing.Size(364, 62)
        Me.TrackBar4.TabIndex = 55
        Me.TrackBar4.TickFrequency = 500
        Me.TrackBar4.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar4.Value = 300
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(43, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(327, 16)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Record Prompting (m Seconds) :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage3.CausesValidation = False
        Me.TabPage3.Controls.Add(Me.TBV3)
        Me.TabPage3.Controls.Add(Me.CheckBox5)
        Me.TabPage3.Controls.Add(Me.TrackBar5)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(545, 108)
        Me.TabPage3.TabIndex = 6
        Me.TabPage3.Text = "KeyPAD LED"
        '
        'TBV3
        '
        Me.TBV3.BackColor = System.Drawing.Color.Gold
        Me.TBV3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBV3.Location = New System.Drawing.Point(415, 17)
        Me.TBV3.Name = "TBV3"
        Me.TBV3.Size = New System.Drawing.Size(44, 20)
        Me.TBV3.TabIndex = 57
        Me.TBV3.Text = "5"
        Me.TBV3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.Color.Black
        Me.CheckBox5.Location = New System.Drawing.Point(415, 53)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox5.TabIndex = 56
        Me.CheckBox5.Text = "Always ON"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'TrackBar5
        '
        Me.TrackBar5.AutoSize = False
        Me.TrackBar5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TrackBar5.Location = New System.Drawing.Point(38, 36)
        Me.TrackBar5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TrackBar5.Maximum = 99
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.Size = New System.Drawing.Size(364, 62)
        Me.TrackBar5.TabIndex = 55
        Me.TrackBar5.TickFrequency = 10
        Me.TrackBar5.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar5.Value = 5
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(52, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(350, 16)
        Me.Label12.TabIndex = 54
        Me.Label12.Text = "Light On Time Interval (Seconds) :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(9, 210)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 31)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Open"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(124, 210)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(99, 31)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button3.BackColor = System.Drawing.Color.DarkSalmon
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(255, 210)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(146, 31)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Download Settings"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(408, 210)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(146, 31)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(6, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 16)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "COM Port :"
        '
        'cbbCOMPorts
        '
        Me.cbbCOMPorts.FormattingEnabled = True
        Me.cbbCOMPorts.Location = New System.Drawing.Point(101, 9)
        Me.cbbCOMPorts.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbbCOMPorts.Name = "cbbCOMPorts"
        Me.cbbCOMPorts.Size = New System.Drawing.Size(74, 23)
        Me.cbbCOMPorts.TabIndex = 40
        '
        'tbPassword
        '
        Me.tbPassword.Font = New System.Drawing.Font("新細明體", 9.0!)
        Me.tbPassword.Location = New System.Drawing.Point(456, 6)
        Me.tbPassword.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbPassword.MaxLength = 8
        Me.tbPassword.Name = "tbPassword"
        Me.tbPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tbPassword.Size = New System.Drawing.Size(103, 22)
        Me.tbPassword.TabIndex = 47
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(371, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 15)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "Password :"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(12, 182)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(542, 19)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Before  your   setting ,  please select  ""6. Download\Setting"" "
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(183, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 15)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Baud Rate :"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200"})
        Me.ComboBox1.Location = New System.Drawing.Point(279, 9)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(80, 23)
        Me.ComboBox1.TabIndex = 54
        '
        'sfrmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(567, 251)
        Me.ControlBox = False
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tbPassword)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbbCOMPorts)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tbSettings)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "sfrmSettings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "   Download Settings"
        Me.tbSettings.ResumeLayout(False)
        Me.tpBuzzerPitch.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpLCDBacklight.ResumeLayout(False)
        Me.tpLCDBacklight.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpAutoPowerOff.ResumeLayout(False)
        Me.tpAutoPowerOff.PerformLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSetRTC.ResumeLayout(False)
        Me.tpDeletion.ResumeLayout(False)
        Me.tpDeletion.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbSettings As System.Windows.Forms.TabControl
    Friend WithEvents tpBuzzerPitch As System.Windows.Forms.TabPage
    Friend WithEvents tpLCDBacklight As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents tpAutoPowerOff As System.Windows.Forms.TabPage
    Friend WithEvents tpSetRTC As System.Windows.Forms.TabPage
    Friend WithEvents TBV As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbbCOMPorts As System.Windows.Forms.ComboBox
    Friend WithEvents tbPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents bnOK As System.Windows.Forms.Button
    Friend WithEvents TBV1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TBV2 As System.Windows.Forms.Label
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents tpDeletion As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TBV3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar5 As System.Windows.Forms.TrackBar
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
End Class
