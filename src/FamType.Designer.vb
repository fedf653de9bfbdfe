<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FamType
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
        Me.AddrSub = New System.Windows.Forms.Button()
        Me.Q1 = New System.Windows.Forms.Label()
        Me.F1 = New System.Windows.Forms.Button()
        Me.F2 = New System.Windows.Forms.Button()
        Me.F3 = New System.Windows.Forms.Button()
        Me.F4 = New System.Windows.Forms.Button()
        Me.F5 = New System.Windows.Forms.Button()
        Me.F6 = New System.Windows.Forms.Button()
        Me.FamBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'BackAddr
        '
        Me.BackAddr.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BackAddr.Location = New System.Drawing.Point(16, 11)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(132, 36)
        Me.BackAddr.TabIndex = 0
        Me.BackAddr.Text = "Back"
        '
        'AddrSub
        '
        Me.AddrSub.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold)
        Me.AddrSub.Location = New System.Drawing.Point(654, 470)
        Me.AddrSub.Name = "AddrSub"
        Me.AddrSub.Size = New System.Drawing.Size(340, 60)
        Me.AddrSub.TabIndex = 1
        Me.AddrSub.Text = "Next"
        '
        'Q1
        '
        Me.Q1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Q1.Location = New System.Drawing.Point(16, 60)
        Me.Q1.Name = "Q1"
        Me.Q1.Size = New System.Drawing.Size(980, 40)
        '
        'F1
        '
        Me.F1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.F1.Location = New System.Drawing.Point(16, 110)
        Me.F1.Name = "F1"
        Me.F1.Size = New System.Drawing.Size(320, 80)
        Me.F1.TabIndex = 3
        '
        'F2
        '
        Me.F2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.F2.Location = New System.Drawing.Point(344, 110)
        Me.F2.Name = "F2"
        Me.F2.Size = New System.Drawing.Size(320, 80)
        Me.F2.TabIndex = 4
        '
        'F3
        '
        Me.F3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.F3.Location = New System.Drawing.Point(672, 110)
        Me.F3.Name = "F3"
        Me.F3.Size = New System.Drawing.Size(320, 80)
        Me.F3.TabIndex = 5
        '
        'F4
        '
        Me.F4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.F4.Location = New System.Drawing.Point(16, 200)
        Me.F4.Name = "F4"
        Me.F4.Size = New System.Drawing.Size(320, 80)
        Me.F4.TabIndex = 6
        '
        'F5
        '
        Me.F5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.F5.Location = New System.Drawing.Point(344, 200)
        Me.F5.Name = "F5"
        Me.F5.Size = New System.Drawing.Size(320, 80)
        Me.F5.TabIndex = 7
        '
        'F6
        '
        Me.F6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.F6.Location = New System.Drawing.Point(672, 200)
        Me.F6.Name = "F6"
        Me.F6.Size = New System.Drawing.Size(320, 80)
        Me.F6.TabIndex = 8
        '
        'FamBox
        '
        Me.FamBox.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.FamBox.Location = New System.Drawing.Point(16, 300)
        Me.FamBox.Name = "FamBox"
        Me.FamBox.Size = New System.Drawing.Size(640, 40)
        Me.FamBox.TabIndex = 9
        Me.FamBox.ReadOnly = True
        '
        'FamType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.AddrSub)
        Me.Controls.Add(Me.Q1)
        Me.Controls.Add(Me.F1)
        Me.Controls.Add(Me.F2)
        Me.Controls.Add(Me.F3)
        Me.Controls.Add(Me.F4)
        Me.Controls.Add(Me.F5)
        Me.Controls.Add(Me.F6)
        Me.Controls.Add(Me.FamBox)
        Me.Name = "FamType"
        Me.Text = "Family Type"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents AddrSub As System.Windows.Forms.Button
    Friend WithEvents Q1 As System.Windows.Forms.Label
    Friend WithEvents F1 As System.Windows.Forms.Button
    Friend WithEvents F2 As System.Windows.Forms.Button
    Friend WithEvents F3 As System.Windows.Forms.Button
    Friend WithEvents F4 As System.Windows.Forms.Button
    Friend WithEvents F5 As System.Windows.Forms.Button
    Friend WithEvents F6 As System.Windows.Forms.Button
    Friend WithEvents FamBox As System.Windows.Forms.TextBox
End Class
