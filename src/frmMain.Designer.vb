<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btDownArrow = New System.Windows.Forms.PictureBox
        Me.btUpArrow = New System.Windows.Forms.PictureBox
        Me.btEnter = New System.Windows.Forms.PictureBox
        Me.btPower = New System.Windows.Forms.PictureBox
        Me.PopupMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.newToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.openToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.saveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.saveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.editToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.downloadProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.UpdateKernelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FirmwareVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.UerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.receiveDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.aboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.exitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        CType(Me.btDownArrow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btUpArrow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btEnter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btPower, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Lime
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(51, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "1.Collect Data"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Lime
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(51, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "2.Upload Data"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Lime
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(51, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "3.Browse Data"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Lime
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(51, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "4.Delete Data"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Lime
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(51, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "5.Reading Test"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Lime
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(51, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "6.Download"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Lime
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(51, 181)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 14)
        Me.Label7.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Lime
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(51, 195)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = " Feb  12,   12:24   00000"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'btDownArrow
        '
        Me.btDownArrow.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.btDownArrow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btDownArrow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btDownArrow.Image = CType(resources.GetObject("btDownArrow.Image"), System.Drawing.Image)
        Me.btDownArrow.InitialImage = Nothing
        Me.btDownArrow.Location = New System.Drawing.Point(169, 237)
        Me.btDownArrow.Name = "btDownArrow"
        Me.btDownArrow.Size = New System.Drawing.Size(29, 27)
        Me.btDownArrow.TabIndex = 10
        Me.btDownArrow.TabStop = False
        '
        'btUpArrow
        '
        Me.btUpArrow.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.btUpArrow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btUpArrow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btUpArrow.Image = CType(resources.GetObject("btUpArrow.Image"), System.Drawing.Image)
        Me.btUpArrow.InitialImage = Nothing
        Me.btUpArrow.Location = New System.Drawing.Point(30, 237)
        Me.btUpArrow.Name = "btUpArrow"
        Me.btUpArrow.Size = New System.Drawing.Size(31, 27)
        Me.btUpArrow.TabIndex = 11
        Me.btUpArrow.TabStop = False
        '
        'btEnter
        '
        Me.btEnter.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.btEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btEnter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btEnter.Image = My.Resources.Resources.Enter
        Me.btEnter.InitialImage = Nothing
        Me.btEnter.Location = New System.Drawing.Point(71, 287)
        Me.btEnter.Name = "btEnter"
        Me.btEnter.Size = New System.Drawing.Size(80, 32)
        Me.btEnter.TabIndex = 13
        Me.btEnter.TabStop = False
        '
        'btPower
        '
        Me.btPower.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.btPower.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btPower.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btPower.Image = My.Resources.Resources.Power
        Me.btPower.Location = New System.Drawing.Point(94, 459)
        Me.btPower.Name = "btPower"
        Me.btPower.Size = New System.Drawing.Size(40, 27)
        Me.btPower.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btPower.TabIndex = 14
        Me.btPower.TabStop = False
        '
        'PopupMenuStrip
        '
        Me.PopupMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.newToolStripMenuItem, Me.openToolStripMenuItem, Me.saveToolStripMenuItem, Me.saveAsToolStripMenuItem, Me.toolStripSeparator1, Me.editToolStripMenuItem, Me.toolStripSeparator2, Me.downloadProgramToolStripMenuItem, Me.receiveDataToolStripMenuItem, Me.toolStripSeparator3, Me.aboutToolStripMenuItem, Me.exitToolStripMenuItem})
        Me.PopupMenuStrip.Name = "PopupMenuStrip"
        Me.PopupMenuStrip.Size = New System.Drawing.Size(167, 260)
        '
        'newToolStripMenuItem
        '
        Me.newToolStripMenuItem.Name = "newToolStripMenuItem"
        Me.newToolStripMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.newToolStripMenuItem.Text = "&New"
        '
        'openToolStripMenuItem
        '
        Me.openToolStripMenuItem.Name = "openToolStripMenuItem"
        Me.openToolStripMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.openToolStripMenuItem.Text = "&Open"
        '
        'saveToolStripMenuItem
        '
        Me.saveToolStripMenuItem.Name = "saveToolStripMenuItem"
        Me.saveToolStripMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.saveToolStripMenuItem.Text = "&Save"
        '
        'saveAsToolStripMenuItem
        '
        Me.saveAsToolStripMenuItem.Name = "saveAsToolStripMenuItem"
        Me.saveAsToolStripMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.saveAsToolStripMenuItem.Text = "Save &As"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(163, 6)
        '
        'editToolStripMenuItem
        '
        Me.editToolStripMenuItem.Name = "editToolStripMenuItem"
        Me.editToolStripMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.editToolStripMenuItem.Text = "&Edit"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(163, 6)
        '
        'downloadProgramToolStripMenuItem
        '
        Me.downloadProgramToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramToolStripMenuItem, Me.ToolStripMenuItem2, Me.SToolStripMenuItem, Me.ToolStripMenuItem1, Me.ChangePasswordToolStripMenuItem, Me.ToolStripSeparator4, Me.UpdateKernelToolStripMenuItem, Me.FirmwareVersionToolStripMenuItem, Me.ToolStripSeparator5, Me.UerToolStripMenuItem, Me.ToolStripSeparator6, Me.ToolStripMenuItem4})
        Me.downloadProgramToolStripMenuItem.Name = "downloadProgramToolStripMenuItem"
        Me.downloadProgramToolStripMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.downloadProgramToolStripMenuItem.Text = "&Download"
        '
        'ProgramToolStripMenuItem
        '
        Me.ProgramToolStripMenuItem.Name = "ProgramToolStripMenuItem"
        Me.ProgramToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.ProgramToolStripMenuItem.Text = "&Program"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(204, 24)
        Me.ToolStripMenuItem2.Text = "Lookup file"
        '
        'SToolStripMenuItem
        '
        Me.SToolStripMenuItem.Name = "SToolStripMenuItem"
        Me.SToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.SToolStripMenuItem.Text = "&Settings"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(201, 6)
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.ChangePasswordToolStripMenuItem.Text = "&Change Password"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(201, 6)
        '
        'UpdateKernelToolStripMenuItem
        '
        Me.UpdateKernelToolStripMenuItem.Name = "UpdateKernelToolStripMenuItem"
        Me.UpdateKernelToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.UpdateKernelToolStripMenuItem.Text = "&Update Kernel"
        '
        'FirmwareVersionToolStripMenuItem
        '
        Me.FirmwareVersionToolStripMenuItem.Name = "FirmwareVersionToolStripMenuItem"
        Me.FirmwareVersionToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.FirmwareVersionToolStripMenuItem.Text = "&Kernel Version"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(201, 6)
        '
        'UerToolStripMenuItem
        '
        Me.UerToolStripMenuItem.Name = "UerToolStripMenuItem"
        Me.UerToolStripMenuItem.Size = New System.Drawing.Size(204, 24)
        Me.UerToolStripMenuItem.Text = "User ID"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(201, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(204, 24)
        Me.ToolStripMenuItem4.Text = "Product Key"
        Me.ToolStripMenuItem4.Visible = False
        '
        'receiveDataToolStripMenuItem
        '
        Me.receiveDataToolStripMenuItem.Name = "receiveDataToolStripMenuItem"
        Me.receiveDataToolStripMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.receiveDataToolStripMenuItem.Text = "&Receive data"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(163, 6)
        '
        'aboutToolStripMenuItem
        '
        Me.aboutToolStripMenuItem.Name = "aboutToolStripMenuItem"
        Me.aboutToolStripMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.aboutToolStripMenuItem.Text = "&About..."
        '
        'exitToolStripMenuItem
        '
        Me.exitToolStripMenuItem.Name = "exitToolStripMenuItem"
        Me.exitToolStripMenuItem.Size = New System.Drawing.Size(166, 24)
        Me.exitToolStripMenuItem.Text = "E&xit"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(231, 511)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btEnter)
        Me.Controls.Add(Me.btUpArrow)
        Me.Controls.Add(Me.btPower)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btDownArrow)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("新細明體", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Opacity = 0.9
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BCP8000"
        Me.TransparencyKey = System.Drawing.Color.Transparent
        CType(Me.btDownArrow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btUpArrow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btEnter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btPower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Private WithEvents btDownArrow As System.Windows.Forms.PictureBox
    Private WithEvents btUpArrow As System.Windows.Forms.PictureBox
    Private WithEvents btEnter As System.Windows.Forms.PictureBox
    Private WithEvents btPower As System.Windows.Forms.PictureBox
    Private WithEvents PopupMenuStrip As System.Windows.Forms.ContextMenuStrip
    Private WithEvents newToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents openToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents saveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents saveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents editToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents downloadProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents receiveDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents aboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents exitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateKernelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FirmwareVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
End Class
