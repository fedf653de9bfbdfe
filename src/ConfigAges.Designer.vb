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
        Me.In1 = New System.Windows.Forms.TextBox()
        Me.In2 = New System.Windows.Forms.TextBox()
        Me.In3 = New System.Windows.Forms.TextBox()
        Me.In4 = New System.Windows.Forms.TextBox()
        Me.In5 = New System.Windows.Forms.TextBox()
        Me.In6 = New System.Windows.Forms.TextBox()
        Me.In7 = New System.Windows.Forms.TextBox()
        Me.In8 = New System.Windows.Forms.TextBox()
        Me.In9 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'In1
        '
        Me.In1.Location = New System.Drawing.Point(20, 20)
        Me.In1.Name = "In1"
        '
        'In2
        '
        Me.In2.Location = New System.Drawing.Point(20, 60)
        Me.In2.Name = "In2"
        '
        'In3
        '
        Me.In3.Location = New System.Drawing.Point(20, 100)
        Me.In3.Name = "In3"
        '
        'In4
        '
        Me.In4.Location = New System.Drawing.Point(20, 140)
        Me.In4.Name = "In4"
        '
        'In5
        '
        Me.In5.Location = New System.Drawing.Point(20, 180)
        Me.In5.Name = "In5"
        '
        'In6
        '
        Me.In6.Location = New System.Drawing.Point(20, 220)
        Me.In6.Name = "In6"
        '
        'In7
        '
        Me.In7.Location = New System.Drawing.Point(20, 260)
        Me.In7.Name = "In7"
        '
        'In8
        '
        Me.In8.Location = New System.Drawing.Point(20, 300)
        Me.In8.Name = "In8"
        '
        'In9
        '
        Me.In9.Location = New System.Drawing.Point(20, 340)
        Me.In9.Name = "In9"
        '
        'ConfigAges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.In1)
        Me.Controls.Add(Me.In2)
        Me.Controls.Add(Me.In3)
        Me.Controls.Add(Me.In4)
        Me.Controls.Add(Me.In5)
        Me.Controls.Add(Me.In6)
        Me.Controls.Add(Me.In7)
        Me.Controls.Add(Me.In8)
        Me.Controls.Add(Me.In9)
        Me.Name = "ConfigAges"
        Me.Text = "ConfigAges"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents In1 As System.Windows.Forms.TextBox
    Friend WithEvents In2 As System.Windows.Forms.TextBox
    Friend WithEvents In3 As System.Windows.Forms.TextBox
    Friend WithEvents In4 As System.Windows.Forms.TextBox
    Friend WithEvents In5 As System.Windows.Forms.TextBox
    Friend WithEvents In6 As System.Windows.Forms.TextBox
    Friend WithEvents In7 As System.Windows.Forms.TextBox
    Friend WithEvents In8 As System.Windows.Forms.TextBox
    Friend WithEvents In9 As System.Windows.Forms.TextBox
End Class
