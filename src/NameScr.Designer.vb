<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NameScr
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
        Me.BackAddr = New System.Windows.Forms.Button()
        Me.Name1 = New System.Windows.Forms.Label()
        Me.Name2 = New System.Windows.Forms.TextBox()
        Me.AddrSub = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BackAddr
        '
        Me.BackAddr.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.BackAddr.Location = New System.Drawing.Point(16, 11)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(160, 40)
        Me.BackAddr.TabIndex = 2
        Me.BackAddr.Text = "Back"
        '
        'Name1
        '
        Me.Name1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Name1.AutoSize = True
        Me.Name1.Location = New System.Drawing.Point(16, 90)
        Me.Name1.Name = "Name1"
        Me.Name1.Text = "What is your name?"
        '
        'Name2
        '
        Me.Name2.Location = New System.Drawing.Point(20, 150)
        Me.Name2.Name = "Name2"
        Me.Name2.Size = New System.Drawing.Size(600, 32)
        Me.Name2.TabIndex = 0
        '
        'AddrSub
        '
        Me.AddrSub.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.AddrSub.Location = New System.Drawing.Point(20, 230)
        Me.AddrSub.Name = "AddrSub"
        Me.AddrSub.Size = New System.Drawing.Size(160, 40)
        Me.AddrSub.TabIndex = 1
        Me.AddrSub.Text = "Next"
        '
        'NameScr
        '
        Me.AcceptButton = Me.AddrSub
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.Name1)
        Me.Controls.Add(Me.Name2)
        Me.Controls.Add(Me.AddrSub)
        Me.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Name = "NameScr"
        Me.Text = "Name"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents Name1 As System.Windows.Forms.Label
    Friend WithEvents Name2 As System.Windows.Forms.TextBox
    Friend WithEvents AddrSub As System.Windows.Forms.Button
End Class
