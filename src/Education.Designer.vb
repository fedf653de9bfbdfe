<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Education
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
        Me.E1 = New System.Windows.Forms.Button()
        Me.E2 = New System.Windows.Forms.Button()
        Me.E3 = New System.Windows.Forms.Button()
        Me.E4 = New System.Windows.Forms.Button()
        Me.E5 = New System.Windows.Forms.Button()
        Me.EducBox = New System.Windows.Forms.TextBox()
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
        'E1
        '
        Me.E1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.E1.Location = New System.Drawing.Point(16, 110)
        Me.E1.Name = "E1"
        Me.E1.Size = New System.Drawing.Size(320, 80)
        Me.E1.TabIndex = 3
        '
        'E2
        '
        Me.E2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.E2.Location = New System.Drawing.Point(344, 110)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(320, 80)
        Me.E2.TabIndex = 4
        '
        'E3
        '
        Me.E3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.E3.Location = New System.Drawing.Point(672, 110)
        Me.E3.Name = "E3"
        Me.E3.Size = New System.Drawing.Size(320, 80)
        Me.E3.TabIndex = 5
        '
        'E4
        '
        Me.E4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.E4.Location = New System.Drawing.Point(16, 200)
        Me.E4.Name = "E4"
        Me.E4.Size = New System.Drawing.Size(320, 80)
        Me.E4.TabIndex = 6
        '
        'E5
        '
        Me.E5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.E5.Location = New System.Drawing.Point(344, 200)
        Me.E5.Name = "E5"
        Me.E5.Size = New System.Drawing.Size(320, 80)
        Me.E5.TabIndex = 7
        '
        'EducBox
        '
        Me.EducBox.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.EducBox.Location = New System.Drawing.Point(16, 300)
        Me.EducBox.Name = "EducBox"
        Me.EducBox.Size = New System.Drawing.Size(640, 40)
        Me.EducBox.TabIndex = 8
        Me.EducBox.ReadOnly = True
        '
        'Education
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.AddrSub)
        Me.Controls.Add(Me.Q1)
        Me.Controls.Add(Me.E1)
        Me.Controls.Add(Me.E2)
        Me.Controls.Add(Me.E3)
        Me.Controls.Add(Me.E4)
        Me.Controls.Add(Me.E5)
        Me.Controls.Add(Me.EducBox)
        Me.Name = "Education"
        Me.Text = "Education"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents AddrSub As System.Windows.Forms.Button
    Friend WithEvents Q1 As System.Windows.Forms.Label
    Friend WithEvents E1 As System.Windows.Forms.Button
    Friend WithEvents E2 As System.Windows.Forms.Button
    Friend WithEvents E3 As System.Windows.Forms.Button
    Friend WithEvents E4 As System.Windows.Forms.Button
    Friend WithEvents E5 As System.Windows.Forms.Button
    Friend WithEvents EducBox As System.Windows.Forms.TextBox
End Class
