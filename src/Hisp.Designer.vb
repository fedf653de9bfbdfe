<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hisp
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
        Me.Hisp1 = New System.Windows.Forms.Label()
        Me.HYes = New System.Windows.Forms.Button()
        Me.HNo = New System.Windows.Forms.Button()
        Me.Hispbox = New System.Windows.Forms.TextBox()
        Me.AddrSub = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BackAddr
        '
        Me.BackAddr.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.BackAddr.Location = New System.Drawing.Point(16, 11)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(160, 40)
        Me.BackAddr.TabIndex = 3
        Me.BackAddr.Text = "Back"
        '
        'Ans2
        '
        Me.Ans2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Ans2.AutoSize = True
        Me.Ans2.Location = New System.Drawing.Point(16, 70)
        Me.Ans2.Name = "Ans2"
        '
        'Hisp1
        '
        Me.Hisp1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Hisp1.AutoSize = True
        Me.Hisp1.Location = New System.Drawing.Point(16, 130)
        Me.Hisp1.Name = "Hisp1"
        Me.Hisp1.Text = "Are you Hispanic or Latino?"
        '
        'HYes
        '
        Me.HYes.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold)
        Me.HYes.Location = New System.Drawing.Point(20, 180)
        Me.HYes.Name = "HYes"
        Me.HYes.Size = New System.Drawing.Size(160, 80)
        Me.HYes.TabIndex = 0
        Me.HYes.Text = "Yes"
        '
        'HNo
        '
        Me.HNo.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold)
        Me.HNo.Location = New System.Drawing.Point(200, 180)
        Me.HNo.Name = "HNo"
        Me.HNo.Size = New System.Drawing.Size(160, 80)
        Me.HNo.TabIndex = 1
        Me.HNo.Text = "No"
        '
        'Hispbox
        '
        Me.Hispbox.ReadOnly = True
        Me.Hispbox.Location = New System.Drawing.Point(400, 205)
        Me.Hispbox.Name = "Hispbox"
        Me.Hispbox.Size = New System.Drawing.Size(160, 32)
        '
        'AddrSub
        '
        Me.AddrSub.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.AddrSub.Location = New System.Drawing.Point(20, 300)
        Me.AddrSub.Name = "AddrSub"
        Me.AddrSub.Size = New System.Drawing.Size(160, 40)
        Me.AddrSub.TabIndex = 2
        Me.AddrSub.Text = "Next"
        '
        'Hisp
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.Ans2)
        Me.Controls.Add(Me.Hisp1)
        Me.Controls.Add(Me.HYes)
        Me.Controls.Add(Me.HNo)
        Me.Controls.Add(Me.Hispbox)
        Me.Controls.Add(Me.AddrSub)
        Me.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Name = "Hisp"
        Me.Text = "Hispanic"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents Ans2 As System.Windows.Forms.Label
    Friend WithEvents Hisp1 As System.Windows.Forms.Label
    Friend WithEvents HYes As System.Windows.Forms.Button
    Friend WithEvents HNo As System.Windows.Forms.Button
    Friend WithEvents Hispbox As System.Windows.Forms.TextBox
    Friend WithEvents AddrSub As System.Windows.Forms.Button
End Class
