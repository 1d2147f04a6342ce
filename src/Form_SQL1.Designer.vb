<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_SQL1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_SQL1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonSqlConnect = New DevComponents.DotNetBar.ButtonX
        Me.ButtonEdit = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ButtonX_ESC = New DevComponents.DotNetBar.ButtonX
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonSqlConnect)
        Me.GroupBox1.Controls.Add(Me.ButtonEdit)
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(712, 175)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SQLConnection INI File"
        '
        'ButtonSqlConnect
        '
        Me.ButtonSqlConnect.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonSqlConnect.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonSqlConnect.Image = CType(resources.GetObject("ButtonSqlConnect.Image"), System.Drawing.Image)
        Me.ButtonSqlConnect.Location = New System.Drawing.Point(525, 126)
        Me.ButtonSqlConnect.Name = "ButtonSqlConnect"
        Me.ButtonSqlConnect.Size = New System.Drawing.Size(181, 43)
        Me.ButtonSqlConnect.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonSqlConnect.TabIndex = 16
        Me.ButtonSqlConnect.Text = "SQL Connect"
        '
        'ButtonEdit
        '
        Me.ButtonEdit.Location = New System.Drawing.Point(658, -3)
        Me.ButtonEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonEdit.Name = "ButtonEdit"
        Me.ButtonEdit.Size = New System.Drawing.Size(33, 19)
        Me.ButtonEdit.TabIndex = 14
        Me.ButtonEdit.TabStop = False
        Me.ButtonEdit.Text = "Edit"
        Me.ButtonEdit.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(6, 20)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(700, 100)
        Me.ListBox1.TabIndex = 13
        '
        'ButtonX_ESC
        '
        Me.ButtonX_ESC.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_ESC.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonX_ESC.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX_ESC.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_ESC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_ESC.Image = CType(resources.GetObject("ButtonX_ESC.Image"), System.Drawing.Image)
        Me.ButtonX_ESC.Location = New System.Drawing.Point(0, 204)
        Me.ButtonX_ESC.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_ESC.Name = "ButtonX_ESC"
        Me.ButtonX_ESC.Size = New System.Drawing.Size(729, 37)
        Me.ButtonX_ESC.Style = CType(8, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonX_ESC.TabIndex = 2
        Me.ButtonX_ESC.Text = "EXIT"
        '
        'Form_SQL1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CancelButton = Me.ButtonX_ESC
        Me.ClientSize = New System.Drawing.Size(729, 241)
        Me.Controls.Add(Me.ButtonX_ESC)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_SQL1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form_SQL1"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonEdit As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ButtonX_ESC As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonSqlConnect As DevComponents.DotNetBar.ButtonX
End Class
