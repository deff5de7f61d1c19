<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfrmLookup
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.cbxAlign = New System.Windows.Forms.ComboBox
        Me.tbFixDataLength = New System.Windows.Forms.TextBox
        Me.cbFixdata = New System.Windows.Forms.CheckBox
        Me.cbAddSurfix = New System.Windows.Forms.CheckBox
        Me.cbAddPrefix = New System.Windows.Forms.CheckBox
        Me.cbInitValue = New System.Windows.Forms.CheckBox
        Me.tbSurfix = New System.Windows.Forms.TextBox
        Me.tbPrefix = New System.Windows.Forms.TextBox
        Me.label2 = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(124, 206)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'groupBox1
        '
        Me.groupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.groupBox1.Controls.Add(Me.cbxAlign)
        Me.groupBox1.Controls.Add(Me.tbFixDataLength)
        Me.groupBox1.Controls.Add(Me.cbFixdata)
        Me.groupBox1.Controls.Add(Me.cbAddSurfix)
        Me.groupBox1.Controls.Add(Me.cbAddPrefix)
        Me.groupBox1.Controls.Add(Me.cbInitValue)
        Me.groupBox1.Controls.Add(Me.tbSurfix)
        Me.groupBox1.Controls.Add(Me.tbPrefix)
        Me.groupBox1.Location = New System.Drawing.Point(14, 28)
        Me.groupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.groupBox1.Size = New System.Drawing.Size(254, 169)
        Me.groupBox1.TabIndex = 11
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Field Data"
        '
        'cbxAlign
        '
        Me.cbxAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAlign.Enabled = False
        Me.cbxAlign.FormattingEnabled = True
        Me.cbxAlign.Items.AddRange(New Object() {"Left aligned(padded with space)", "Right aligned(fill with space)", "Left aligned(padded with 0)", "Right aligned(fill with 0)"})
        Me.cbxAlign.Location = New System.Drawing.Point(52, 75)
        Me.cbxAlign.Name = "cbxAlign"
        Me.cbxAlign.Size = New System.Drawing.Size(177, 20)
        Me.cbxAlign.TabIndex = 12
        Me.cbxAlign.Visible = False
        '
        'tbFixDataLength
        '
        Me.tbFixDataLength.Enabled = False
        Me.tbFixDataLength.Location = New System.Drawing.Point(163, 48)
        Me.tbFixDataLength.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbFixDataLength.MaxLength = 50
        Me.tbFixDataLength.Name = "tbFixDataLength"
        Me.tbFixDataLength.Size = New System.Drawing.Size(66, 22)
        Me.tbFixDataLength.TabIndex = 11
        Me.tbFixDataLength.Text = "0"
        '
        'cbFixdata
        '
        Me.cbFixdata.AutoSize = True
        Me.cbFixdata.Location = New System.Drawing.Point(19, 50)
        Me.cbFixdata.Name = "cbFixdata"
        Me.cbFixdata.Size = New System.Drawing.Size(93, 16)
        Me.cbFixdata.TabIndex = 10
        Me.cbFixdata.Text = "Fix data length"
        Me.cbFixdata.UseVisualStyleBackColor = True
        '
        'cbAddSurfix
        '
        Me.cbAddSurfix.AutoSize = True
        Me.cbAddSurfix.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbAddSurfix.Location = New System.Drawing.Point(19, 135)
        Me.cbAddSurfix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbAddSurfix.Name = "cbAddSurfix"
        Me.cbAddSurfix.Size = New System.Drawing.Size(99, 16)
        Me.cbAddSurfix.TabIndex = 9
        Me.cbAddSurfix.Text = "Add suffix code"
        Me.cbAddSurfix.UseVisualStyleBackColor = True
        '
        'cbAddPrefix
        '
        Me.cbAddPrefix.AutoSize = True
        Me.cbAddPrefix.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbAddPrefix.Location = New System.Drawing.Point(19, 108)
        Me.cbAddPrefix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbAddPrefix.Name = "cbAddPrefix"
        Me.cbAddPrefix.Size = New System.Drawing.Size(100, 16)
        Me.cbAddPrefix.TabIndex = 8
        Me.cbAddPrefix.Text = "Add prefix code"
        Me.cbAddPrefix.UseVisualStyleBackColor = True
        '
        'cbInitValue
        '
        Me.cbInitValue.AutoSize = True
        Me.cbInitValue.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cbInitValue.Location = New System.Drawing.Point(19, 23)
        Me.cbInitValue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbInitValue.Name = "cbInitValue"
        Me.cbInitValue.Size = New System.Drawing.Size(92, 16)
        Me.cbInitValue.TabIndex = 7
        Me.cbInitValue.Text = "Save field data"
        Me.cbInitValue.UseVisualStyleBackColor = True
        '
        'tbSurfix
        '
        Me.tbSurfix.Enabled = False
        Me.tbSurfix.Location = New System.Drawing.Point(163, 132)
        Me.tbSurfix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbSurfix.MaxLength = 10
        Me.tbSurfix.Name = "tbSurfix"
        Me.tbSurfix.Size = New System.Drawing.Size(66, 22)
        Me.tbSurfix.TabIndex = 6
        '
        'tbPrefix
        '
        Me.tbPrefix.Enabled = False
        Me.tbPrefix.Location = New System.Drawing.Point(163, 104)
        Me.tbPrefix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tbPrefix.MaxLength = 10
        Me.tbPrefix.Name = "tbPrefix"
        Me.tbPrefix.Size = New System.Drawing.Size(66, 22)
        Me.tbPrefix.TabIndex = 5
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.label2.Location = New System.Drawing.Point(189, 9)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(54, 16)
        Me.label2.TabIndex = 10
        Me.label2.Text = "Line #1"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.label1.Location = New System.Drawing.Point(12, 9)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(59, 16)
        Me.label1.TabIndex = 9
        Me.label1.Text = "Form #1"
        '
        'sfrmLookup
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(282, 244)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sfrmLookup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Properties"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbxAlign As System.Windows.Forms.ComboBox
    Private WithEvents tbFixDataLength As System.Windows.Forms.TextBox
    Friend WithEvents cbFixdata As System.Windows.Forms.CheckBox
    Private WithEvents cbAddSurfix As System.Windows.Forms.CheckBox
    Private WithEvents cbAddPrefix As System.Windows.Forms.CheckBox
    Private WithEvents cbInitValue As System.Windows.Forms.CheckBox
    Private WithEvents tbSurfix As System.Windows.Forms.TextBox
    Private WithEvents tbPrefix As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label

End Class
