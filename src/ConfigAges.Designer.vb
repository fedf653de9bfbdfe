<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigAges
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.In1 = New System.Windows.Forms.TextBox()
        Me.In2 = New System.Windows.Forms.TextBox()
        Me.In3 = New System.Windows.Forms.TextBox()
        Me.In4 = New System.Windows.Forms.TextBox()
        Me.In5 = New System.Windows.Forms.TextBox()
        Me.In6 = New System.Windows.Forms.TextBox()
        Me.In7 = New System.Windows.Forms.TextBox()
        Me.In8 = New System.Windows.Forms.TextBox()
        Me.In9 = New System.Windows.Forms.TextBox()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.BackAddr = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(800, 50)
        Me.Label1.Text = "Texts of the age buttons, youngest group first.  Each text starts with the lowest age of its group (e.g. 0-1, 2-17, 18-64, 65+)."
        '
        'In1
        '
        Me.In1.Location = New System.Drawing.Point(40, 70)
        Me.In1.Name = "In1"
        Me.In1.Size = New System.Drawing.Size(300, 26)
        Me.In1.TabIndex = 0
        '
        'In2
        '
        Me.In2.Location = New System.Drawing.Point(40, 110)
        Me.In2.Name = "In2"
        Me.In2.Size = New System.Drawing.Size(300, 26)
        Me.In2.TabIndex = 1
        '
        'In3
        '
        Me.In3.Location = New System.Drawing.Point(40, 150)
        Me.In3.Name = "In3"
        Me.In3.Size = New System.Drawing.Size(300, 26)
        Me.In3.TabIndex = 2
        '
        'In4
        '
        Me.In4.Location = New System.Drawing.Point(40, 190)
        Me.In4.Name = "In4"
        Me.In4.Size = New System.Drawing.Size(300, 26)
        Me.In4.TabIndex = 3
        '
        'In5
        '
        Me.In5.Location = New System.Drawing.Point(40, 230)
        Me.In5.Name = "In5"
        Me.In5.Size = New System.Drawing.Size(300, 26)
        Me.In5.TabIndex = 4
        '
        'In6
        '
        Me.In6.Location = New System.Drawing.Point(40, 270)
        Me.In6.Name = "In6"
        Me.In6.Size = New System.Drawing.Size(300, 26)
        Me.In6.TabIndex = 5
        '
        'In7
        '
        Me.In7.Location = New System.Drawing.Point(40, 310)
        Me.In7.Name = "In7"
        Me.In7.Size = New System.Drawing.Size(300, 26)
        Me.In7.TabIndex = 6
        '
        'In8
        '
        Me.In8.Location = New System.Drawing.Point(40, 350)
        Me.In8.Name = "In8"
        Me.In8.Size = New System.Drawing.Size(300, 26)
        Me.In8.TabIndex = 7
        '
        'In9
        '
        Me.In9.Location = New System.Drawing.Point(40, 390)
        Me.In9.Name = "In9"
        Me.In9.Size = New System.Drawing.Size(300, 26)
        Me.In9.TabIndex = 8
        '
        'SaveBtn
        '
        Me.SaveBtn.Location = New System.Drawing.Point(40, 450)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(140, 36)
        Me.SaveBtn.TabIndex = 9
        Me.SaveBtn.Text = "Save"
        '
        'BackAddr
        '
        Me.BackAddr.Location = New System.Drawing.Point(200, 450)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(140, 36)
        Me.BackAddr.TabIndex = 10
        Me.BackAddr.Text = "Back"
        '
        'ConfigAges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.In1)
        Me.Controls.Add(Me.In2)
        Me.Controls.Add(Me.In3)
        Me.Controls.Add(Me.In4)
        Me.Controls.Add(Me.In5)
        Me.Controls.Add(Me.In6)
        Me.Controls.Add(Me.In7)
        Me.Controls.Add(Me.In8)
        Me.Controls.Add(Me.In9)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.BackAddr)
        Me.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Name = "ConfigAges"
        Me.Text = "Age Buttons"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents In1 As System.Windows.Forms.TextBox
    Friend WithEvents In2 As System.Windows.Forms.TextBox
    Friend WithEvents In3 As System.Windows.Forms.TextBox
    Friend WithEvents In4 As System.Windows.Forms.TextBox
    Friend WithEvents In5 As System.Windows.Forms.TextBox
    Friend WithEvents In6 As System.Windows.Forms.TextBox
    Friend WithEvents In7 As System.Windows.Forms.TextBox
    Friend WithEvents In8 As System.Windows.Forms.TextBox
    Friend WithEvents In9 As System.Windows.Forms.TextBox
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents BackAddr As System.Windows.Forms.Button
End Class
