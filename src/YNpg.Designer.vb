<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class YNpg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(YNpg))
        Me.BackAddr = New System.Windows.Forms.Button
        Me.Health1 = New System.Windows.Forms.Label
        Me.Food1 = New System.Windows.Forms.Label
        Me.HIYes = New System.Windows.Forms.Button
        Me.DisYes = New System.Windows.Forms.Button
        Me.FSYes = New System.Windows.Forms.Button
        Me.HINo = New System.Windows.Forms.Button
        Me.DisNo = New System.Windows.Forms.Button
        Me.FSNo = New System.Windows.Forms.Button
        Me.HIbox = New System.Windows.Forms.TextBox
        Me.DisBox = New System.Windows.Forms.TextBox
        Me.FSBox = New System.Windows.Forms.TextBox
        Me.AddrSub = New System.Windows.Forms.Button
        Me.HIPanel = New System.Windows.Forms.Panel
        Me.HIPanel2 = New System.Windows.Forms.Panel
        Me.UpBtnH = New System.Windows.Forms.Button
        Me.UpBtnD = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.DisPanel = New System.Windows.Forms.Panel
        Me.Dis1 = New System.Windows.Forms.Label
        Me.FSPanel = New System.Windows.Forms.Panel
        Me.DisPanel2 = New System.Windows.Forms.Panel
        Me.ButtonUp = New System.Windows.Forms.Button
        Me.ButtonDown = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.HIPanel.SuspendLayout()
        Me.HIPanel2.SuspendLayout()
        Me.DisPanel.SuspendLayout()
        Me.FSPanel.SuspendLayout()
        Me.DisPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BackAddr
        '
        Me.BackAddr.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.BackAddr.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.BackAddr.FlatAppearance.BorderSize = 2
        Me.BackAddr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackAddr.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackAddr.Location = New System.Drawing.Point(16, 11)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(132, 36)
        Me.BackAddr.TabIndex = 84
        Me.BackAddr.Text = "Back"
        Me.BackAddr.UseVisualStyleBackColor = False
        '
        'Health1
        '
        Me.Health1.AutoSize = True
        Me.Health1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Health1.Location = New System.Drawing.Point(12, 57)
        Me.Health1.Name = "Health1"
        Me.Health1.Size = New System.Drawing.Size(569, 32)
        Me.Health1.TabIndex = 85
        Me.Health1.Text = "Do you have Medical or Health Insurance?"
        '
        'Food1
        '
        Me.Food1.AutoSize = True
        Me.Food1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Food1.Location = New System.Drawing.Point(1, 47)
        Me.Food1.Name = "Food1"
        Me.Food1.Size = New System.Drawing.Size(358, 29)
        Me.Food1.TabIndex = 87
        Me.Food1.Text = "Do you receive Food Stamps?"
        '
        'HIYes
        '
        Me.HIYes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HIYes.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.HIYes.FlatAppearance.BorderSize = 2
        Me.HIYes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HIYes.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HIYes.Location = New System.Drawing.Point(597, 8)
        Me.HIYes.Name = "HIYes"
        Me.HIYes.Size = New System.Drawing.Size(122, 115)
        Me.HIYes.TabIndex = 88
        Me.HIYes.Text = "Yes"
        Me.HIYes.UseVisualStyleBackColor = False
        '
        'DisYes
        '
        Me.DisYes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DisYes.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DisYes.FlatAppearance.BorderSize = 2
        Me.DisYes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DisYes.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisYes.Location = New System.Drawing.Point(597, 13)
        Me.DisYes.Name = "DisYes"
        Me.DisYes.Size = New System.Drawing.Size(122, 115)
        Me.DisYes.TabIndex = 89
        Me.DisYes.Text = "Yes"
        Me.DisYes.UseVisualStyleBackColor = False
        '
        'FSYes
        '
        Me.FSYes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FSYes.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.FSYes.FlatAppearance.BorderSize = 2
        Me.FSYes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FSYes.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FSYes.Location = New System.Drawing.Point(598, 3)
        Me.FSYes.Name = "FSYes"
        Me.FSYes.Size = New System.Drawing.Size(122, 115)
        Me.FSYes.TabIndex = 90
        Me.FSYes.Text = "Yes"
        Me.FSYes.UseVisualStyleBackColor = False
        '
        'HINo
        '
        Me.HINo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HINo.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.HINo.FlatAppearance.BorderSize = 2
        Me.HINo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HINo.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HINo.Location = New System.Drawing.Point(742, 8)
        Me.HINo.Name = "HINo"
        Me.HINo.Size = New System.Drawing.Size(122, 115)
        Me.HINo.TabIndex = 91
        Me.HINo.Text = "No"
        Me.HINo.UseVisualStyleBackColor = False
        '
        'DisNo
        '
        Me.DisNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DisNo.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.DisNo.FlatAppearance.BorderSize = 2
        Me.DisNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DisNo.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisNo.Location = New System.Drawing.Point(742, 12)
        Me.DisNo.Name = "DisNo"
        Me.DisNo.Size = New System.Drawing.Size(122, 115)
        Me.DisNo.TabIndex = 92
        Me.DisNo.Text = "No"
        Me.DisNo.UseVisualStyleBackColor = False
        '
        'FSNo
        '
        Me.FSNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FSNo.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.FSNo.FlatAppearance.BorderSize = 2
        Me.FSNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FSNo.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FSNo.Location = New System.Drawing.Point(743, 3)
        Me.FSNo.Name = "FSNo"
        Me.FSNo.Size = New System.Drawing.Size(122, 115)
        Me.FSNo.TabIndex = 93
        Me.FSNo.Text = "No"
        Me.FSNo.UseVisualStyleBackColor = False
        '
        'HIbox
        '
        Me.HIbox.Font = New System.Drawing.Font("Arial Black", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HIbox.Location = New System.Drawing.Point(899, 79)
        Me.HIbox.Name = "HIbox"
        Me.HIbox.Size = New System.Drawing.Size(100, 60)
        Me.HIbox.TabIndex = 94
        Me.HIbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HIbox.WordWrap = False
        '
        'DisBox
        '
        Me.DisBox.Font = New System.Drawing.Font("Arial Black", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisBox.Location = New System.Drawing.Point(899, 217)
        Me.DisBox.Name = "DisBox"
        Me.DisBox.Size = New System.Drawing.Size(100, 60)
        Me.DisBox.TabIndex = 95
        Me.DisBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DisBox.WordWrap = False
        '
        'FSBox
        '
        Me.FSBox.Font = New System.Drawing.Font("Arial Black", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FSBox.Location = New System.Drawing.Point(879, 26)
        Me.FSBox.Name = "FSBox"
        Me.FSBox.Size = New System.Drawing.Size(100, 60)
        Me.FSBox.TabIndex = 96
        Me.FSBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FSBox.WordWrap = False
        '
        'AddrSub
        '
        Me.AddrSub.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AddrSub.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.AddrSub.FlatAppearance.BorderSize = 2
        Me.AddrSub.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AddrSub.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.AddrSub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddrSub.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddrSub.Location = New System.Drawing.Point(654, 470)
        Me.AddrSub.Name = "AddrSub"
        Me.AddrSub.Size = New System.Drawing.Size(354, 73)
        Me.AddrSub.TabIndex = 97
        Me.AddrSub.Text = "Next"
        Me.AddrSub.UseVisualStyleBackColor = False
        '
        'HIPanel
        '
        Me.HIPanel.Controls.Add(Me.Health1)
        Me.HIPanel.Controls.Add(Me.HIYes)
        Me.HIPanel.Controls.Add(Me.HINo)
        Me.HIPanel.Location = New System.Drawing.Point(16, 50)
        Me.HIPanel.Name = "HIPanel"
        Me.HIPanel.Size = New System.Drawing.Size(877, 135)
        Me.HIPanel.TabIndex = 98
        '
        'HIPanel2
        '
        Me.HIPanel2.Controls.Add(Me.UpBtnH)
        Me.HIPanel2.Controls.Add(Me.UpBtnD)
        Me.HIPanel2.Controls.Add(Me.Label3)
        Me.HIPanel2.Location = New System.Drawing.Point(16, 50)
        Me.HIPanel2.Name = "HIPanel2"
        Me.HIPanel2.Size = New System.Drawing.Size(881, 135)
        Me.HIPanel2.TabIndex = 101
        '
        'UpBtnH
        '
        Me.UpBtnH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UpBtnH.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.UpBtnH.FlatAppearance.BorderSize = 2
        Me.UpBtnH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpBtnH.Image = CType(resources.GetObject("UpBtnH.Image"), System.Drawing.Image)
        Me.UpBtnH.Location = New System.Drawing.Point(794, 3)
        Me.UpBtnH.Name = "UpBtnH"
        Me.UpBtnH.Size = New System.Drawing.Size(75, 60)
        Me.UpBtnH.TabIndex = 99
        Me.UpBtnH.UseVisualStyleBackColor = False
        '
        'UpBtnD
        '
        Me.UpBtnD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UpBtnD.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.UpBtnD.FlatAppearance.BorderSize = 2
        Me.UpBtnD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpBtnD.Image = CType(resources.GetObject("UpBtnD.Image"), System.Drawing.Image)
        Me.UpBtnD.Location = New System.Drawing.Point(793, 72)
        Me.UpBtnD.Name = "UpBtnD"
        Me.UpBtnD.Size = New System.Drawing.Size(75, 60)
        Me.UpBtnD.TabIndex = 98
        Me.UpBtnD.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(705, 29)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "Number of persons in your household with health insurance"
        '
        'DisPanel
        '
        Me.DisPanel.Controls.Add(Me.Dis1)
        Me.DisPanel.Controls.Add(Me.DisYes)
        Me.DisPanel.Controls.Add(Me.DisNo)
        Me.DisPanel.Location = New System.Drawing.Point(20, 190)
        Me.DisPanel.Name = "DisPanel"
        Me.DisPanel.Size = New System.Drawing.Size(877, 135)
        Me.DisPanel.TabIndex = 99
        '
        'Dis1
        '
        Me.Dis1.AutoSize = True
        Me.Dis1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dis1.Location = New System.Drawing.Point(1, 56)
        Me.Dis1.Name = "Dis1"
        Me.Dis1.Size = New System.Drawing.Size(580, 34)
        Me.Dis1.TabIndex = 86
        Me.Dis1.Text = "Is someone in your household disabled?"
        '
        'FSPanel
        '
        Me.FSPanel.Controls.Add(Me.Food1)
        Me.FSPanel.Controls.Add(Me.FSYes)
        Me.FSPanel.Controls.Add(Me.FSNo)
        Me.FSPanel.Controls.Add(Me.FSBox)
        Me.FSPanel.Location = New System.Drawing.Point(16, 326)
        Me.FSPanel.Name = "FSPanel"
        Me.FSPanel.Size = New System.Drawing.Size(988, 125)
        Me.FSPanel.TabIndex = 100
        Me.FSPanel.Visible = False
        '
        'DisPanel2
        '
        Me.DisPanel2.Controls.Add(Me.ButtonUp)
        Me.DisPanel2.Controls.Add(Me.Label1)
        Me.DisPanel2.Controls.Add(Me.ButtonDown)
        Me.DisPanel2.Location = New System.Drawing.Point(19, 191)
        Me.DisPanel2.Name = "DisPanel2"
        Me.DisPanel2.Size = New System.Drawing.Size(877, 135)
        Me.DisPanel2.TabIndex = 100
        '
        'ButtonUp
        '
        Me.ButtonUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonUp.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonUp.FlatAppearance.BorderSize = 2
        Me.ButtonUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonUp.Image = CType(resources.GetObject("ButtonUp.Image"), System.Drawing.Image)
        Me.ButtonUp.Location = New System.Drawing.Point(790, 3)
        Me.ButtonUp.Name = "ButtonUp"
        Me.ButtonUp.Size = New System.Drawing.Size(75, 60)
        Me.ButtonUp.TabIndex = 97
        Me.ButtonUp.UseVisualStyleBackColor = False
        '
        'ButtonDown
        '
        Me.ButtonDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonDown.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.ButtonDown.FlatAppearance.BorderSize = 2
        Me.ButtonDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonDown.Image = CType(resources.GetObject("ButtonDown.Image"), System.Drawing.Image)
        Me.ButtonDown.Location = New System.Drawing.Point(789, 72)
        Me.ButtonDown.Name = "ButtonDown"
        Me.ButtonDown.Size = New System.Drawing.Size(75, 60)
        Me.ButtonDown.TabIndex = 96
        Me.ButtonDown.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(-2, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(646, 29)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "Number of persons in your household with disabilities:"
        '
        'YNpg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.DisPanel2)
        Me.Controls.Add(Me.HIPanel2)
        Me.Controls.Add(Me.FSPanel)
        Me.Controls.Add(Me.DisPanel)
        Me.Controls.Add(Me.HIPanel)
        Me.Controls.Add(Me.DisBox)
        Me.Controls.Add(Me.HIbox)
        Me.Controls.Add(Me.AddrSub)
        Me.Controls.Add(Me.BackAddr)
        Me.Name = "YNpg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Questions"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.HIPanel.ResumeLayout(False)
        Me.HIPanel.PerformLayout()
        Me.HIPanel2.ResumeLayout(False)
        Me.HIPanel2.PerformLayout()
        Me.DisPanel.ResumeLayout(False)
        Me.DisPanel.PerformLayout()
        Me.FSPanel.ResumeLayout(False)
        Me.FSPanel.PerformLayout()
        Me.DisPanel2.ResumeLayout(False)
        Me.DisPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents Health1 As System.Windows.Forms.Label
    Friend WithEvents Food1 As System.Windows.Forms.Label
    Friend WithEvents HIYes As System.Windows.Forms.Button
    Friend WithEvents DisYes As System.Windows.Forms.Button
    Friend WithEvents FSYes As System.Windows.Forms.Button
    Friend WithEvents HINo As System.Windows.Forms.Button
    Friend WithEvents DisNo As System.Windows.Forms.Button
    Friend WithEvents FSNo As System.Windows.Forms.Button
    Friend WithEvents HIbox As System.Windows.Forms.TextBox
    Friend WithEvents DisBox As System.Windows.Forms.TextBox
    Friend WithEvents FSBox As System.Windows.Forms.TextBox
    Friend WithEvents AddrSub As System.Windows.Forms.Button
    Friend WithEvents HIPanel As System.Windows.Forms.Panel
    Friend WithEvents DisPanel As System.Windows.Forms.Panel
    Friend WithEvents FSPanel As System.Windows.Forms.Panel
    Friend WithEvents Dis1 As System.Windows.Forms.Label
    Friend WithEvents DisPanel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonUp As System.Windows.Forms.Button
    Friend WithEvents ButtonDown As System.Windows.Forms.Button
    Friend WithEvents HIPanel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UpBtnH As System.Windows.Forms.Button
    Friend WithEvents UpBtnD As System.Windows.Forms.Button
End Class
