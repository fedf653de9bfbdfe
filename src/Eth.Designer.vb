<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Eth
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
        Me.Ans2 = New System.Windows.Forms.Label()
        Me.Eth1 = New System.Windows.Forms.Label()
        Me.E1 = New System.Windows.Forms.Button()
        Me.E2 = New System.Windows.Forms.Button()
        Me.E3 = New System.Windows.Forms.Button()
        Me.E4 = New System.Windows.Forms.Button()
        Me.E5 = New System.Windows.Forms.Button()
        Me.E6 = New System.Windows.Forms.Button()
        Me.E7 = New System.Windows.Forms.Button()
        Me.E8 = New System.Windows.Forms.Button()
        Me.E9 = New System.Windows.Forms.Button()
        Me.EthBox = New System.Windows.Forms.TextBox()
        Me.AddrSub = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BackAddr
        '
        Me.BackAddr.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.BackAddr.Location = New System.Drawing.Point(16, 11)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(160, 40)
        Me.BackAddr.TabIndex = 10
        Me.BackAddr.Text = "Back"
        '
        'Ans2
        '
        Me.Ans2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Ans2.AutoSize = True
        Me.Ans2.Location = New System.Drawing.Point(16, 70)
        Me.Ans2.Name = "Ans2"
        '
        'Eth1
        '
        Me.Eth1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Eth1.AutoSize = True
        Me.Eth1.Location = New System.Drawing.Point(16, 130)
        Me.Eth1.Name = "Eth1"
        Me.Eth1.Text = "What is your race?"
        '
        'E1
        '
        Me.E1.Location = New System.Drawing.Point(20, 175)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(310, 60)
        Me.E1.TabIndex = 0
        '
        'E2
        '
        Me.E2.Location = New System.Drawing.Point(340, 175)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(310, 60)
        Me.E2.TabIndex = 1
        '
        'E3
        '
        Me.E3.Location = New System.Drawing.Point(660, 175)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(310, 60)
        Me.E3.TabIndex = 2
        '
        'E4
        '
        Me.E4.Location = New System.Drawing.Point(20, 240)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(310, 60)
        Me.E4.TabIndex = 3
        '
        'E5
        '
        Me.E5.Location = New System.Drawing.Point(340, 240)
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(310, 60)
        Me.E5.TabIndex = 4
        '
        'E6
        '
        Me.E6.Location = New System.Drawing.Point(660, 240)
        Me.E6.Name = "E6"
        Me.E6.Size = New System.Drawing.Size(310, 60)
        Me.E6.TabIndex = 5
        '
        'E7
        '
        Me.E7.Location = New System.Drawing.Point(20, 305)
        Me.E7.Name = "E7"
        Me.E7.Size = New System.Drawing.Size(310, 60)
        Me.E7.TabIndex = 6
        '
        'E8
        '
        Me.E8.Location = New System.Drawing.Point(340, 305)
        Me.E8.Name = "E8"
        Me.E8.Size = New System.Drawing.Size(310, 60)
        Me.E8.TabIndex = 7
        '
        'E9
        '
        Me.E9.Location = New System.Drawing.Point(660, 305)
        Me.E9.Name = "E9"
        Me.E9.Size = New System.Drawing.Size(310, 60)
        Me.E9.TabIndex = 8
        '
        'EthBox
        '
        Me.EthBox.ReadOnly = True
        Me.EthBox.Location = New System.Drawing.Point(20, 380)
        Me.EthBox.Name = "EthBox"
        Me.EthBox.Size = New System.Drawing.Size(420, 32)
        '
        'AddrSub
        '
        Me.AddrSub.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.AddrSub.Location = New System.Drawing.Point(20, 440)
        Me.AddrSub.Name = "AddrSub"
        Me.AddrSub.Size = New System.Drawing.Size(160, 40)
        Me.AddrSub.TabIndex = 9
        Me.AddrSub.Text = "Next"
        '
        'Eth
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.Ans2)
        Me.Controls.Add(Me.Eth1)
        Me.Controls.Add(Me.E1)
        Me.Controls.Add(Me.E2)
        Me.Controls.Add(Me.E3)
        Me.Controls.Add(Me.E4)
        Me.Controls.Add(Me.E5)
        Me.Controls.Add(Me.E6)
        Me.Controls.Add(Me.E7)
        Me.Controls.Add(Me.E8)
        Me.Controls.Add(Me.E9)
        Me.Controls.Add(Me.EthBox)
        Me.Controls.Add(Me.AddrSub)
        Me.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Name = "Eth"
        Me.Text = "Race"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents Ans2 As System.Windows.Forms.Label
    Friend WithEvents Eth1 As System.Windows.Forms.Label
    Friend WithEvents E1 As System.Windows.Forms.Button
    Friend WithEvents E2 As System.Windows.Forms.Button
    Friend WithEvents E3 As System.Windows.Forms.Button
    Friend WithEvents E4 As System.Windows.Forms.Button
    Friend WithEvents E5 As System.Windows.Forms.Button
    Friend WithEvents E6 As System.Windows.Forms.Button
    Friend WithEvents E7 As System.Windows.Forms.Button
    Friend WithEvents E8 As System.Windows.Forms.Button
    Friend WithEvents E9 As System.Windows.Forms.Button
    Friend WithEvents EthBox As System.Windows.Forms.TextBox
    Friend WithEvents AddrSub As System.Windows.Forms.Button
End Class
