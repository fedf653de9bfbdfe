<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ppl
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
        Me.Hhld1 = New System.Windows.Forms.Label()
        Me.HhldQty = New System.Windows.Forms.TextBox()
        Me.Age1 = New System.Windows.Forms.Label()
        Me.AgeBtn1 = New System.Windows.Forms.Button()
        Me.AgeBtn2 = New System.Windows.Forms.Button()
        Me.AgeBtn3 = New System.Windows.Forms.Button()
        Me.AgeBtn4 = New System.Windows.Forms.Button()
        Me.AgeBtn5 = New System.Windows.Forms.Button()
        Me.AgeBtn6 = New System.Windows.Forms.Button()
        Me.AgeBtn7 = New System.Windows.Forms.Button()
        Me.AgeBtn8 = New System.Windows.Forms.Button()
        Me.AgeBtn9 = New System.Windows.Forms.Button()
        Me.AgeBox = New System.Windows.Forms.TextBox()
        Me.Male = New System.Windows.Forms.Button()
        Me.Female = New System.Windows.Forms.Button()
        Me.MF1 = New System.Windows.Forms.TextBox()
        Me.AddPer = New System.Windows.Forms.Button()
        Me.ClearPer = New System.Windows.Forms.Button()
        Me.LB1 = New System.Windows.Forms.ListBox()
        Me.AddrSub = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BackAddr
        '
        Me.BackAddr.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.BackAddr.Location = New System.Drawing.Point(16, 11)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(160, 40)
        Me.BackAddr.TabIndex = 20
        Me.BackAddr.Text = "Back"
        '
        'Hhld1
        '
        Me.Hhld1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Hhld1.AutoSize = True
        Me.Hhld1.Location = New System.Drawing.Point(16, 60)
        Me.Hhld1.Name = "Hhld1"
        Me.Hhld1.Text = "How many people live in your household?"
        '
        'HhldQty
        '
        Me.HhldQty.Location = New System.Drawing.Point(20, 100)
        Me.HhldQty.Name = "HhldQty"
        Me.HhldQty.Size = New System.Drawing.Size(80, 32)
        Me.HhldQty.TabIndex = 0
        '
        'Age1
        '
        Me.Age1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Age1.AutoSize = True
        Me.Age1.Location = New System.Drawing.Point(16, 150)
        Me.Age1.Name = "Age1"
        Me.Age1.Text = "What is your age and sex?"
        '
        'AgeBtn1
        '
        Me.AgeBtn1.Location = New System.Drawing.Point(20, 190)
        Me.AgeBtn1.Name = "AgeBtn1"
        Me.AgeBtn1.Size = New System.Drawing.Size(140, 50)
        Me.AgeBtn1.TabIndex = 1
        '
        'AgeBtn2
        '
        Me.AgeBtn2.Location = New System.Drawing.Point(170, 190)
        Me.AgeBtn2.Name = "AgeBtn2"
        Me.AgeBtn2.Size = New System.Drawing.Size(140, 50)
        Me.AgeBtn2.TabIndex = 2
        '
        'AgeBtn3
        '
        Me.AgeBtn3.Location = New System.Drawing.Point(320, 190)
        Me.AgeBtn3.Name = "AgeBtn3"
        Me.AgeBtn3.Size = New System.Drawing.Size(140, 50)
        Me.AgeBtn3.TabIndex = 3
        '
        'AgeBtn4
        '
        Me.AgeBtn4.Location = New System.Drawing.Point(20, 245)
        Me.AgeBtn4.Name = "AgeBtn4"
        Me.AgeBtn4.Size = New System.Drawing.Size(140, 50)
        Me.AgeBtn4.TabIndex = 4
        '
        'AgeBtn5
        '
        Me.AgeBtn5.Location = New System.Drawing.Point(170, 245)
        Me.AgeBtn5.Name = "AgeBtn5"
        Me.AgeBtn5.Size = New System.Drawing.Size(140, 50)
        Me.AgeBtn5.TabIndex = 5
        '
        'AgeBtn6
        '
        Me.AgeBtn6.Location = New System.Drawing.Point(320, 245)
        Me.AgeBtn6.Name = "AgeBtn6"
        Me.AgeBtn6.Size = New System.Drawing.Size(140, 50)
        Me.AgeBtn6.TabIndex = 6
        '
        'AgeBtn7
        '
        Me.AgeBtn7.Location = New System.Drawing.Point(20, 300)
        Me.AgeBtn7.Name = "AgeBtn7"
        Me.AgeBtn7.Size = New System.Drawing.Size(140, 50)
        Me.AgeBtn7.TabIndex = 7
        '
        'AgeBtn8
        '
        Me.AgeBtn8.Location = New System.Drawing.Point(170, 300)
        Me.AgeBtn8.Name = "AgeBtn8"
        Me.AgeBtn8.Size = New System.Drawing.Size(140, 50)
        Me.AgeBtn8.TabIndex = 8
        '
        'AgeBtn9
        '
        Me.AgeBtn9.Location = New System.Drawing.Point(320, 300)
        Me.AgeBtn9.Name = "AgeBtn9"
        Me.AgeBtn9.Size = New System.Drawing.Size(140, 50)
        Me.AgeBtn9.TabIndex = 9
        '
        'AgeBox
        '
        Me.AgeBox.ReadOnly = True
        Me.AgeBox.Location = New System.Drawing.Point(20, 360)
        Me.AgeBox.Name = "AgeBox"
        Me.AgeBox.Size = New System.Drawing.Size(140, 32)
        '
        'Male
        '
        Me.Male.Location = New System.Drawing.Point(500, 190)
        Me.Male.Name = "Male"
        Me.Male.Size = New System.Drawing.Size(160, 50)
        Me.Male.TabIndex = 10
        Me.Male.Text = "Male"
        '
        'Female
        '
        Me.Female.Location = New System.Drawing.Point(500, 245)
        Me.Female.Name = "Female"
        Me.Female.Size = New System.Drawing.Size(160, 50)
        Me.Female.TabIndex = 11
        Me.Female.Text = "Female"
        '
        'MF1
        '
        Me.MF1.ReadOnly = True
        Me.MF1.Location = New System.Drawing.Point(500, 360)
        Me.MF1.Name = "MF1"
        Me.MF1.Size = New System.Drawing.Size(160, 32)
        '
        'AddPer
        '
        Me.AddPer.Location = New System.Drawing.Point(680, 190)
        Me.AddPer.Name = "AddPer"
        Me.AddPer.Size = New System.Drawing.Size(160, 50)
        Me.AddPer.TabIndex = 12
        Me.AddPer.Text = "Add"
        '
        'ClearPer
        '
        Me.ClearPer.Location = New System.Drawing.Point(680, 245)
        Me.ClearPer.Name = "ClearPer"
        Me.ClearPer.Size = New System.Drawing.Size(160, 50)
        Me.ClearPer.TabIndex = 13
        Me.ClearPer.Text = "Clear"
        '
        'LB1
        '
        Me.LB1.Location = New System.Drawing.Point(680, 300)
        Me.LB1.Name = "LB1"
        Me.LB1.Size = New System.Drawing.Size(300, 220)
        Me.LB1.TabIndex = 14
        '
        'AddrSub
        '
        Me.AddrSub.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.AddrSub.Location = New System.Drawing.Point(20, 450)
        Me.AddrSub.Name = "AddrSub"
        Me.AddrSub.Size = New System.Drawing.Size(160, 40)
        Me.AddrSub.TabIndex = 15
        Me.AddrSub.Text = "Next"
        '
        'Ppl
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.Hhld1)
        Me.Controls.Add(Me.HhldQty)
        Me.Controls.Add(Me.Age1)
        Me.Controls.Add(Me.AgeBtn1)
        Me.Controls.Add(Me.AgeBtn2)
        Me.Controls.Add(Me.AgeBtn3)
        Me.Controls.Add(Me.AgeBtn4)
        Me.Controls.Add(Me.AgeBtn5)
        Me.Controls.Add(Me.AgeBtn6)
        Me.Controls.Add(Me.AgeBtn7)
        Me.Controls.Add(Me.AgeBtn8)
        Me.Controls.Add(Me.AgeBtn9)
        Me.Controls.Add(Me.AgeBox)
        Me.Controls.Add(Me.Male)
        Me.Controls.Add(Me.Female)
        Me.Controls.Add(Me.MF1)
        Me.Controls.Add(Me.AddPer)
        Me.Controls.Add(Me.ClearPer)
        Me.Controls.Add(Me.LB1)
        Me.Controls.Add(Me.AddrSub)
        Me.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Name = "Ppl"
        Me.Text = "Household"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents Hhld1 As System.Windows.Forms.Label
    Friend WithEvents HhldQty As System.Windows.Forms.TextBox
    Friend WithEvents Age1 As System.Windows.Forms.Label
    Friend WithEvents AgeBtn1 As System.Windows.Forms.Button
    Friend WithEvents AgeBtn2 As System.Windows.Forms.Button
    Friend WithEvents AgeBtn3 As System.Windows.Forms.Button
    Friend WithEvents AgeBtn4 As System.Windows.Forms.Button
    Friend WithEvents AgeBtn5 As System.Windows.Forms.Button
    Friend WithEvents AgeBtn6 As System.Windows.Forms.Button
    Friend WithEvents AgeBtn7 As System.Windows.Forms.Button
    Friend WithEvents AgeBtn8 As System.Windows.Forms.Button
    Friend WithEvents AgeBtn9 As System.Windows.Forms.Button
    Friend WithEvents AgeBox As System.Windows.Forms.TextBox
    Friend WithEvents Male As System.Windows.Forms.Button
    Friend WithEvents Female As System.Windows.Forms.Button
    Friend WithEvents MF1 As System.Windows.Forms.TextBox
    Friend WithEvents AddPer As System.Windows.Forms.Button
    Friend WithEvents ClearPer As System.Windows.Forms.Button
    Friend WithEvents LB1 As System.Windows.Forms.ListBox
    Friend WithEvents AddrSub As System.Windows.Forms.Button
End Class
