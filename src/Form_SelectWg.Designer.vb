<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_SelectWg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_SelectWg))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button_OKExit = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Location = New System.Drawing.Point(10, 11)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(283, 378)
        Me.ListBox1.TabIndex = 0
        '
        'Button_OKExit
        '
        Me.Button_OKExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Button_OKExit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.Button_OKExit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Button_OKExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_OKExit.Image = CType(resources.GetObject("Button_OKExit.Image"), System.Drawing.Image)
        Me.Button_OKExit.Location = New System.Drawing.Point(0, 401)
        Me.Button_OKExit.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_OKExit.Name = "Button_OKExit"
        Me.Button_OKExit.Size = New System.Drawing.Size(301, 44)
        Me.Button_OKExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Button_OKExit.TabIndex = 5
        Me.Button_OKExit.Text = "OK"
        '
        'Form_SelectWg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(301, 445)
        Me.Controls.Add(Me.Button_OKExit)
        Me.Controls.Add(Me.ListBox1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_SelectWg"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Form_SelectWg"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button_OKExit As DevComponents.DotNetBar.ButtonX
End Class
