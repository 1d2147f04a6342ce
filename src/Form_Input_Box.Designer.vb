<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Input_Box
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ButtonNrClr = New System.Windows.Forms.Button()
        Me.ButtonNr0 = New System.Windows.Forms.Button()
        Me.ButtonNr9 = New System.Windows.Forms.Button()
        Me.ButtonNr8 = New System.Windows.Forms.Button()
        Me.ButtonNr7 = New System.Windows.Forms.Button()
        Me.ButtonNr6 = New System.Windows.Forms.Button()
        Me.ButtonNr5 = New System.Windows.Forms.Button()
        Me.ButtonNr4 = New System.Windows.Forms.Button()
        Me.ButtonNr3 = New System.Windows.Forms.Button()
        Me.ButtonNr2 = New System.Windows.Forms.Button()
        Me.ButtonNr1 = New System.Windows.Forms.Button()
        Me.TbInfo = New System.Windows.Forms.TextBox()
        Me.BT_OK = New DevComponents.DotNetBar.ButtonX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ComboBox1.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(11, 69)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(306, 33)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.ButtonNrClr)
        Me.GroupBox1.Controls.Add(Me.ButtonNr0)
        Me.GroupBox1.Controls.Add(Me.ButtonNr9)
        Me.GroupBox1.Controls.Add(Me.ButtonNr8)
        Me.GroupBox1.Controls.Add(Me.ButtonNr7)
        Me.GroupBox1.Controls.Add(Me.ButtonNr6)
        Me.GroupBox1.Controls.Add(Me.ButtonNr5)
        Me.GroupBox1.Controls.Add(Me.ButtonNr4)
        Me.GroupBox1.Controls.Add(Me.ButtonNr3)
        Me.GroupBox1.Controls.Add(Me.ButtonNr2)
        Me.GroupBox1.Controls.Add(Me.ButtonNr1)
        Me.GroupBox1.Location = New System.Drawing.Point(323, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(212, 224)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(159, 121)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(45, 96)
        Me.Button4.TabIndex = 12
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(108, 171)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(45, 45)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = ","
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ButtonNrClr
        '
        Me.ButtonNrClr.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonNrClr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNrClr.ForeColor = System.Drawing.Color.White
        Me.ButtonNrClr.Location = New System.Drawing.Point(159, 19)
        Me.ButtonNrClr.Name = "ButtonNrClr"
        Me.ButtonNrClr.Size = New System.Drawing.Size(45, 96)
        Me.ButtonNrClr.TabIndex = 10
        Me.ButtonNrClr.Text = "CLR"
        Me.ButtonNrClr.UseVisualStyleBackColor = False
        '
        'ButtonNr0
        '
        Me.ButtonNr0.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonNr0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr0.ForeColor = System.Drawing.Color.White
        Me.ButtonNr0.Location = New System.Drawing.Point(6, 172)
        Me.ButtonNr0.Name = "ButtonNr0"
        Me.ButtonNr0.Size = New System.Drawing.Size(96, 45)
        Me.ButtonNr0.TabIndex = 9
        Me.ButtonNr0.Text = "0"
        Me.ButtonNr0.UseVisualStyleBackColor = False
        '
        'ButtonNr9
        '
        Me.ButtonNr9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonNr9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr9.ForeColor = System.Drawing.Color.White
        Me.ButtonNr9.Location = New System.Drawing.Point(108, 19)
        Me.ButtonNr9.Name = "ButtonNr9"
        Me.ButtonNr9.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr9.TabIndex = 8
        Me.ButtonNr9.Text = "9"
        Me.ButtonNr9.UseVisualStyleBackColor = False
        '
        'ButtonNr8
        '
        Me.ButtonNr8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonNr8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr8.ForeColor = System.Drawing.Color.White
        Me.ButtonNr8.Location = New System.Drawing.Point(57, 19)
        Me.ButtonNr8.Name = "ButtonNr8"
        Me.ButtonNr8.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr8.TabIndex = 7
        Me.ButtonNr8.Text = "8"
        Me.ButtonNr8.UseVisualStyleBackColor = False
        '
        'ButtonNr7
        '
        Me.ButtonNr7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonNr7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr7.ForeColor = System.Drawing.Color.White
        Me.ButtonNr7.Location = New System.Drawing.Point(6, 19)
        Me.ButtonNr7.Name = "ButtonNr7"
        Me.ButtonNr7.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr7.TabIndex = 6
        Me.ButtonNr7.Text = "7"
        Me.ButtonNr7.UseVisualStyleBackColor = False
        '
        'ButtonNr6
        '
        Me.ButtonNr6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonNr6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr6.ForeColor = System.Drawing.Color.White
        Me.ButtonNr6.Location = New System.Drawing.Point(108, 70)
        Me.ButtonNr6.Name = "ButtonNr6"
        Me.ButtonNr6.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr6.TabIndex = 5
        Me.ButtonNr6.Text = "6"
        Me.ButtonNr6.UseVisualStyleBackColor = False
        '
        'ButtonNr5
        '
        Me.ButtonNr5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonNr5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr5.ForeColor = System.Drawing.Color.White
        Me.ButtonNr5.Location = New System.Drawing.Point(57, 70)
        Me.ButtonNr5.Name = "ButtonNr5"
        Me.ButtonNr5.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr5.TabIndex = 4
        Me.ButtonNr5.Text = "5"
        Me.ButtonNr5.UseVisualStyleBackColor = False
        '
        'ButtonNr4
        '
        Me.ButtonNr4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonNr4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr4.ForeColor = System.Drawing.Color.White
        Me.ButtonNr4.Location = New System.Drawing.Point(6, 70)
        Me.ButtonNr4.Name = "ButtonNr4"
        Me.ButtonNr4.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr4.TabIndex = 3
        Me.ButtonNr4.Text = "4"
        Me.ButtonNr4.UseVisualStyleBackColor = False
        '
        'ButtonNr3
        '
        Me.ButtonNr3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonNr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr3.ForeColor = System.Drawing.Color.White
        Me.ButtonNr3.Location = New System.Drawing.Point(108, 121)
        Me.ButtonNr3.Name = "ButtonNr3"
        Me.ButtonNr3.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr3.TabIndex = 2
        Me.ButtonNr3.Text = "3"
        Me.ButtonNr3.UseVisualStyleBackColor = False
        '
        'ButtonNr2
        '
        Me.ButtonNr2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonNr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr2.ForeColor = System.Drawing.Color.White
        Me.ButtonNr2.Location = New System.Drawing.Point(57, 121)
        Me.ButtonNr2.Name = "ButtonNr2"
        Me.ButtonNr2.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr2.TabIndex = 1
        Me.ButtonNr2.Text = "2"
        Me.ButtonNr2.UseVisualStyleBackColor = False
        '
        'ButtonNr1
        '
        Me.ButtonNr1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonNr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNr1.ForeColor = System.Drawing.Color.White
        Me.ButtonNr1.Location = New System.Drawing.Point(6, 121)
        Me.ButtonNr1.Name = "ButtonNr1"
        Me.ButtonNr1.Size = New System.Drawing.Size(45, 45)
        Me.ButtonNr1.TabIndex = 0
        Me.ButtonNr1.Text = "1"
        Me.ButtonNr1.UseVisualStyleBackColor = False
        '
        'TbInfo
        '
        Me.TbInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TbInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbInfo.Location = New System.Drawing.Point(11, 120)
        Me.TbInfo.Multiline = True
        Me.TbInfo.Name = "TbInfo"
        Me.TbInfo.ReadOnly = True
        Me.TbInfo.Size = New System.Drawing.Size(306, 34)
        Me.TbInfo.TabIndex = 7
        Me.TbInfo.Text = "Info"
        Me.TbInfo.Visible = False
        '
        'BT_OK
        '
        Me.BT_OK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_OK.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.BT_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_OK.Location = New System.Drawing.Point(11, 191)
        Me.BT_OK.Margin = New System.Windows.Forms.Padding(2)
        Me.BT_OK.Name = "BT_OK"
        Me.BT_OK.Size = New System.Drawing.Size(306, 45)
        Me.BT_OK.TabIndex = 2
        Me.BT_OK.Text = "Save / OK"
        '
        'TextBoxX1
        '
        '
        '
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.FocusHighlightEnabled = True
        Me.TextBoxX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX1.Location = New System.Drawing.Point(11, 32)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(306, 31)
        Me.TextBoxX1.TabIndex = 0
        Me.TextBoxX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form_Input_Box
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(538, 248)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.BT_OK)
        Me.Controls.Add(Me.TbInfo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Input_Box"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form_Input_Box"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ButtonNrClr As System.Windows.Forms.Button
    Friend WithEvents ButtonNr0 As System.Windows.Forms.Button
    Friend WithEvents ButtonNr9 As System.Windows.Forms.Button
    Friend WithEvents ButtonNr8 As System.Windows.Forms.Button
    Friend WithEvents ButtonNr7 As System.Windows.Forms.Button
    Friend WithEvents ButtonNr6 As System.Windows.Forms.Button
    Friend WithEvents ButtonNr5 As System.Windows.Forms.Button
    Friend WithEvents ButtonNr4 As System.Windows.Forms.Button
    Friend WithEvents ButtonNr3 As System.Windows.Forms.Button
    Friend WithEvents ButtonNr2 As System.Windows.Forms.Button
    Friend WithEvents ButtonNr1 As System.Windows.Forms.Button
    Friend WithEvents TbInfo As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents BT_OK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
End Class
