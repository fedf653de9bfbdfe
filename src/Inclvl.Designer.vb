<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Inclvl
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
        Me.I1 = New System.Windows.Forms.Button()
        Me.I2 = New System.Windows.Forms.Button()
        Me.I3 = New System.Windows.Forms.Button()
        Me.I4 = New System.Windows.Forms.Button()
        Me.I5 = New System.Windows.Forms.Button()
        Me.I6 = New System.Windows.Forms.Button()
        Me.I7 = New System.Windows.Forms.Button()
        Me.IncLvBox = New System.Windows.Forms.TextBox()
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
        'I1
        '
        Me.I1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.I1.Location = New System.Drawing.Point(16, 110)
        Me.I1.Name = "I1"
        Me.I1.Size = New System.Drawing.Size(240, 80)
        Me.I1.TabIndex = 3
        '
        'I2
        '
        Me.I2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.I2.Location = New System.Drawing.Point(264, 110)
        Me.I2.Name = "I2"
        Me.I2.Size = New System.Drawing.Size(240, 80)
        Me.I2.TabIndex = 4
        '
        'I3
        '
        Me.I3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.I3.Location = New System.Drawing.Point(512, 110)
        Me.I3.Name = "I3"
        Me.I3.Size = New System.Drawing.Size(240, 80)
        Me.I3.TabIndex = 5
        '
        'I4
        '
        Me.I4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.I4.Location = New System.Drawing.Point(760, 110)
        Me.I4.Name = "I4"
        Me.I4.Size = New System.Drawing.Size(240, 80)
        Me.I4.TabIndex = 6
        '
        'I5
        '
        Me.I5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.I5.Location = New System.Drawing.Point(16, 200)
        Me.I5.Name = "I5"
        Me.I5.Size = New System.Drawing.Size(240, 80)
        Me.I5.TabIndex = 7
        '
        'I6
        '
        Me.I6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.I6.Location = New System.Drawing.Point(264, 200)
        Me.I6.Name = "I6"
        Me.I6.Size = New System.Drawing.Size(240, 80)
        Me.I6.TabIndex = 8
        '
        'I7
        '
        Me.I7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.I7.Location = New System.Drawing.Point(512, 200)
        Me.I7.Name = "I7"
        Me.I7.Size = New System.Drawing.Size(240, 80)
        Me.I7.TabIndex = 9
        '
        'IncLvBox
        '
        Me.IncLvBox.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.IncLvBox.Location = New System.Drawing.Point(16, 300)
        Me.IncLvBox.Name = "IncLvBox"
        Me.IncLvBox.Size = New System.Drawing.Size(640, 40)
        Me.IncLvBox.TabIndex = 10
        Me.IncLvBox.ReadOnly = True
        '
        'Inclvl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.AddrSub)
        Me.Controls.Add(Me.Q1)
        Me.Controls.Add(Me.I1)
        Me.Controls.Add(Me.I2)
        Me.Controls.Add(Me.I3)
        Me.Controls.Add(Me.I4)
        Me.Controls.Add(Me.I5)
        Me.Controls.Add(Me.I6)
        Me.Controls.Add(Me.I7)
        Me.Controls.Add(Me.IncLvBox)
        Me.Name = "Inclvl"
        Me.Text = "Income Level"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents AddrSub As System.Windows.Forms.Button
    Friend WithEvents Q1 As System.Windows.Forms.Label
    Friend WithEvents I1 As System.Windows.Forms.Button
    Friend WithEvents I2 As System.Windows.Forms.Button
    Friend WithEvents I3 As System.Windows.Forms.Button
    Friend WithEvents I4 As System.Windows.Forms.Button
    Friend WithEvents I5 As System.Windows.Forms.Button
    Friend WithEvents I6 As System.Windows.Forms.Button
    Friend WithEvents I7 As System.Windows.Forms.Button
    Friend WithEvents IncLvBox As System.Windows.Forms.TextBox
End Class
