<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sfrmPad
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sfrmPad))
        Me.BT0 = New System.Windows.Forms.Button()
        Me.BT1 = New System.Windows.Forms.Button()
        Me.BT2 = New System.Windows.Forms.Button()
        Me.BT3 = New System.Windows.Forms.Button()
        Me.BT4 = New System.Windows.Forms.Button()
        Me.BT5 = New System.Windows.Forms.Button()
        Me.BT6 = New System.Windows.Forms.Button()
        Me.BT7 = New System.Windows.Forms.Button()
        Me.BTF = New System.Windows.Forms.Button()
        Me.BTE = New System.Windows.Forms.Button()
        Me.BTD = New System.Windows.Forms.Button()
        Me.BTC = New System.Windows.Forms.Button()
        Me.BTB = New System.Windows.Forms.Button()
        Me.BTA = New System.Windows.Forms.Button()
        Me.BT9 = New System.Windows.Forms.Button()
        Me.BT8 = New System.Windows.Forms.Button()
        Me.BTEnter = New System.Windows.Forms.Button()
        Me.BTCLR = New System.Windows.Forms.Button()
        Me.BTBack = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BT0
        '
        Me.BT0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT0.Location = New System.Drawing.Point(12, 12)
        Me.BT0.Name = "BT0"
        Me.BT0.Size = New System.Drawing.Size(29, 28)
        Me.BT0.TabIndex = 0
        Me.BT0.Text = "0"
        Me.BT0.UseVisualStyleBackColor = True
        '
        'BT1
        '
        Me.BT1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT1.Location = New System.Drawing.Point(47, 12)
        Me.BT1.Name = "BT1"
        Me.BT1.Size = New System.Drawing.Size(29, 28)
        Me.BT1.TabIndex = 1
        Me.BT1.Text = "1"
        Me.BT1.UseVisualStyleBackColor = True
        '
        'BT2
        '
        Me.BT2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT2.Location = New System.Drawing.Point(82, 12)
        Me.BT2.Name = "BT2"
        Me.BT2.Size = New System.Drawing.Size(29, 28)
        Me.BT2.TabIndex = 2
        Me.BT2.Text = "2"
        Me.BT2.UseVisualStyleBackColor = True
        '
        'BT3
        '
        Me.BT3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT3.Location = New System.Drawing.Point(117, 12)
        Me.BT3.Name = "BT3"
        Me.BT3.Size = New System.Drawing.Size(29, 28)
        Me.BT3.TabIndex = 3
        Me.BT3.Text = "3"
        Me.BT3.UseVisualStyleBackColor = True
        '
        'BT4
        '
        Me.BT4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT4.Location = New System.Drawing.Point(12, 46)
        Me.BT4.Name = "BT4"
        Me.BT4.Size = New System.Drawing.Size(29, 28)
        Me.BT4.TabIndex = 4
        Me.BT4.Text = "4"
        Me.BT4.UseVisualStyleBackColor = True
        '
        'BT5
        '
        Me.BT5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT5.Location = New System.Drawing.Point(47, 46)
        Me.BT5.Name = "BT5"
        Me.BT5.Size = New System.Drawing.Size(29, 28)
        Me.BT5.TabIndex = 5
        Me.BT5.Text = "5"
        Me.BT5.UseVisualStyleBackColor = True
        '
        'BT6
        '
        Me.BT6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT6.Location = New System.Drawing.Point(82, 46)
        Me.BT6.Name = "BT6"
        Me.BT6.Size = New System.Drawing.Size(29, 28)
        Me.BT6.TabIndex = 6
        Me.BT6.Text = "6"
        Me.BT6.UseVisualStyleBackColor = True
        '
        'BT7
        '
        Me.BT7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT7.Location = New System.Drawing.Point(117, 46)
        Me.BT7.Name = "BT7"
        Me.BT7.Size = New System.Drawing.Size(29, 28)
        Me.BT7.TabIndex = 7
        Me.BT7.Text = "7"
        Me.BT7.UseVisualStyleBackColor = True
        '
        'BTF
        '
        Me.BTF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTF.Location = New System.Drawing.Point(117, 114)
        Me.BTF.Name = "BTF"
        Me.BTF.Size = New System.Drawing.Size(29, 28)
        Me.BTF.TabIndex = 15
        Me.BTF.Text = "F"
        Me.BTF.UseVisualStyleBackColor = True
        '
        'BTE
        '
        Me.BTE.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTE.Location = New System.Drawing.Point(82, 114)
        Me.BTE.Name = "BTE"
        Me.BTE.Size = New System.Drawing.Size(29, 28)
        Me.BTE.TabIndex = 14
        Me.BTE.Text = "E"
        Me.BTE.UseVisualStyleBackColor = True
        '
        'BTD
        '
        Me.BTD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTD.Location = New System.Drawing.Point(47, 114)
        Me.BTD.Name = "BTD"
        Me.BTD.Size = New System.Drawing.Size(29, 28)
        Me.BTD.TabIndex = 13
        Me.BTD.Text = "D"
        Me.BTD.UseVisualStyleBackColor = True
        '
        'BTC
        '
        Me.BTC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTC.Location = New System.Drawing.Point(12, 114)
        Me.BTC.Name = "BTC"
        Me.BTC.Size = New System.Drawing.Size(29, 28)
        Me.BTC.TabIndex = 12
        Me.BTC.Text = "C"
        Me.BTC.UseVisualStyleBackColor = True
        '
        'BTB
        '
        Me.BTB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTB.Location = New System.Drawing.Point(117, 80)
        Me.BTB.Name = "BTB"
        Me.BTB.Size = New System.Drawing.Size(29, 28)
        Me.BTB.TabIndex = 11
        Me.BTB.Text = "B"
        Me.BTB.UseVisualStyleBackColor = True
        '
        'BTA
        '
        Me.BTA.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTA.Location = New System.Drawing.Point(82, 80)
        Me.BTA.Name = "BTA"
        Me.BTA.Size = New System.Drawing.Size(29, 28)
        Me.BTA.TabIndex = 10
        Me.BTA.Text = "A"
        Me.BTA.UseVisualStyleBackColor = True
        '
        'BT9
        '
        Me.BT9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT9.Location = New System.Drawing.Point(47, 80)
        Me.BT9.Name = "BT9"
        Me.BT9.Size = New System.Drawing.Size(29, 28)
        Me.BT9.TabIndex = 9
        Me.BT9.Text = "9"
        Me.BT9.UseVisualStyleBackColor = True
        '
        'BT8
        '
        Me.BT8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT8.Location = New System.Drawing.Point(12, 80)
        Me.BT8.Name = "BT8"
        Me.BT8.Size = New System.Drawing.Size(29, 28)
        Me.BT8.TabIndex = 8
        Me.BT8.Text = "8"
        Me.BT8.UseVisualStyleBackColor = True
        '
        'BTEnter
        '
        Me.BTEnter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTEnter.Location = New System.Drawing.Point(95, 148)
        Me.BTEnter.Name = "BTEnter"
        Me.BTEnter.Size = New System.Drawing.Size(51, 28)
        Me.BTEnter.TabIndex = 18
        Me.BTEnter.Text = "Enter"
        Me.BTEnter.UseVisualStyleBackColor = True
        '
        'BTCLR
        '
        Me.BTCLR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTCLR.Location = New System.Drawing.Point(47, 148)
        Me.BTCLR.Name = "BTCLR"
        Me.BTCLR.Size = New System.Drawing.Size(42, 28)
        Me.BTCLR.TabIndex = 17
        Me.BTCLR.Text = "CLR"
        Me.BTCLR.UseVisualStyleBackColor = True
        '
        'BTBack
        '
        Me.BTBack.BackgroundImage = CType(resources.GetObject("BTBack.BackgroundImage"), System.Drawing.Image)
        Me.BTBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTBack.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTBack.Location = New System.Drawing.Point(12, 148)
        Me.BTBack.Name = "BTBack"
        Me.BTBack.Size = New System.Drawing.Size(29, 28)
        Me.BTBack.TabIndex = 16
        Me.BTBack.UseVisualStyleBackColor = True
        '
        'sfrmPad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.DarkSalmon
        Me.ClientSize = New System.Drawing.Size(152, 183)
        Me.Controls.Add(Me.BTEnter)
        Me.Controls.Add(Me.BTCLR)
        Me.Controls.Add(Me.BTBack)
        Me.Controls.Add(Me.BTF)
        Me.Controls.Add(Me.BTE)
        Me.Controls.Add(Me.BTD)
        Me.Controls.Add(Me.BTC)
        Me.Controls.Add(Me.BTB)
        Me.Controls.Add(Me.BTA)
        Me.Controls.Add(Me.BT9)
        Me.Controls.Add(Me.BT8)
        Me.Controls.Add(Me.BT7)
        Me.Controls.Add(Me.BT6)
        Me.Controls.Add(Me.BT5)
        Me.Controls.Add(Me.BT4)
        Me.Controls.Add(Me.BT3)
        Me.Controls.Add(Me.BT2)
        Me.Controls.Add(Me.BT1)
        Me.Controls.Add(Me.BT0)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sfrmPad"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BT0 As System.Windows.Forms.Button
    Friend WithEvents BT1 As System.Windows.Forms.Button
    Friend WithEvents BT2 As System.Windows.Forms.Button
    Friend WithEvents BT3 As System.Windows.Forms.Button
    Friend WithEvents BT4 As System.Windows.Forms.Button
    Friend WithEvents BT5 As System.Windows.Forms.Button
    Friend WithEvents BT6 As System.Windows.Forms.Button
    Friend WithEvents BT7 As System.Windows.Forms.Button
    Friend WithEvents BTF As System.Windows.Forms.Button
    Friend WithEvents BTE As System.Windows.Forms.Button
    Friend WithEvents BTD As System.Windows.Forms.Button
    Friend WithEvents BTC As System.Windows.Forms.Button
    Friend WithEvents BTB As System.Windows.Forms.Button
    Friend WithEvents BTA As System.Windows.Forms.Button
    Friend WithEvents BT9 As System.Windows.Forms.Button
    Friend WithEvents BT8 As System.Windows.Forms.Button
    Friend WithEvents BTEnter As System.Windows.Forms.Button
    Friend WithEvents BTCLR As System.Windows.Forms.Button
    Friend WithEvents BTBack As System.Windows.Forms.Button
End Class
