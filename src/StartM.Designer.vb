<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartM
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
        Me.yes = New System.Windows.Forms.Button()
        Me.Title1 = New System.Windows.Forms.Label()
        Me.no = New System.Windows.Forms.Button()
        Me.LHome = New System.Windows.Forms.Label()
        Me.Desc2 = New System.Windows.Forms.Label()
        Me.Lbutton = New System.Windows.Forms.Button()
        Me.Choose = New System.Windows.Forms.Label()
        Me.EX = New System.Windows.Forms.Button()
        Me.HomelessPanel = New System.Windows.Forms.Panel()
        Me.Start1 = New System.Windows.Forms.Button()
        Me.ifmin = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IFMY = New System.Windows.Forms.Button()
        Me.ifm1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Search = New System.Windows.Forms.Button()
        Me.NumPnl1 = New System.Windows.Forms.Panel()
        Me.PantryT = New System.Windows.Forms.Label()
        Me.NumPnl2 = New System.Windows.Forms.Panel()
        Me.CfgScrn = New System.Windows.Forms.Button()
        Me.FP = New System.Windows.Forms.RadioButton()
        Me.CP = New System.Windows.Forms.RadioButton()
        Me.SP = New System.Windows.Forms.RadioButton()
        Me.HomelessPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'yes
        '
        Me.yes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.yes.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.yes.FlatAppearance.BorderSize = 2
        Me.yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.yes.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yes.Location = New System.Drawing.Point(445, 161)
        Me.yes.Name = "yes"
        Me.yes.Size = New System.Drawing.Size(122, 112)
        Me.yes.TabIndex = 0
        Me.yes.Text = "Yes"
        Me.yes.UseVisualStyleBackColor = False
        '
        'Title1
        '
        Me.Title1.Font = New System.Drawing.Font("Arial", 32.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title1.Location = New System.Drawing.Point(2, 9)
        Me.Title1.Name = "Title1"
        Me.Title1.Size = New System.Drawing.Size(1001, 72)
        Me.Title1.TabIndex = 2
        Me.Title1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'no
        '
        Me.no.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.no.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.no.FlatAppearance.BorderSize = 2
        Me.no.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.no.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.no.Location = New System.Drawing.Point(445, 16)
        Me.no.Name = "no"
        Me.no.Size = New System.Drawing.Size(122, 115)
        Me.no.TabIndex = 3
        Me.no.Text = "No"
        Me.no.UseVisualStyleBackColor = False
        '
        'LHome
        '
        Me.LHome.AutoSize = True
        Me.LHome.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LHome.Location = New System.Drawing.Point(47, 38)
        Me.LHome.Name = "LHome"
        Me.LHome.Size = New System.Drawing.Size(312, 37)
        Me.LHome.TabIndex = 4
        Me.LHome.Text = "Are you homeless?"
        '
        'Desc2
        '
        Me.Desc2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Desc2.Location = New System.Drawing.Point(50, 95)
        Me.Desc2.Name = "Desc2"
        Me.Desc2.Size = New System.Drawing.Size(307, 121)
        Me.Desc2.TabIndex = 5
        Me.Desc2.Text = "If you live in a public place, or a shelter, or you have no street address, then " & _
            "answer Yes."
        '
        'Lbutton
        '
        Me.Lbutton.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Lbutton.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Lbutton.FlatAppearance.BorderSize = 2
        Me.Lbutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lbutton.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbutton.Location = New System.Drawing.Point(650, 448)
        Me.Lbutton.Name = "Lbutton"
        Me.Lbutton.Size = New System.Drawing.Size(202, 85)
        Me.Lbutton.TabIndex = 7
        Me.Lbutton.Text = "Español "
        Me.Lbutton.UseVisualStyleBackColor = False
        '
        'Choose
        '
        Me.Choose.AutoSize = True
        Me.Choose.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Choose.Location = New System.Drawing.Point(646, 421)
        Me.Choose.Name = "Choose"
        Me.Choose.Size = New System.Drawing.Size(209, 24)
        Me.Choose.TabIndex = 8
        Me.Choose.Text = "Seleccione su idioma"
        '
        'EX
        '
        Me.EX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EX.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.EX.FlatAppearance.BorderSize = 2
        Me.EX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EX.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EX.Location = New System.Drawing.Point(884, 470)
        Me.EX.Name = "EX"
        Me.EX.Size = New System.Drawing.Size(123, 73)
        Me.EX.TabIndex = 103
        Me.EX.Text = "Exit Program"
        Me.EX.UseVisualStyleBackColor = False
        '
        'HomelessPanel
        '
        Me.HomelessPanel.BackColor = System.Drawing.Color.MintCream
        Me.HomelessPanel.Controls.Add(Me.Desc2)
        Me.HomelessPanel.Controls.Add(Me.LHome)
        Me.HomelessPanel.Controls.Add(Me.no)
        Me.HomelessPanel.Controls.Add(Me.yes)
        Me.HomelessPanel.Location = New System.Drawing.Point(28, 185)
        Me.HomelessPanel.Name = "HomelessPanel"
        Me.HomelessPanel.Size = New System.Drawing.Size(604, 291)
        Me.HomelessPanel.TabIndex = 0
        '
        'Start1
        '
        Me.Start1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Start1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start1.Location = New System.Drawing.Point(179, 319)
        Me.Start1.Name = "Start1"
        Me.Start1.Size = New System.Drawing.Size(219, 115)
        Me.Start1.TabIndex = 104
        Me.Start1.Text = "Start"
        Me.Start1.UseVisualStyleBackColor = False
        '
        'ifmin
        '
        Me.ifmin.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ifmin.Location = New System.Drawing.Point(147, 109)
        Me.ifmin.Name = "ifmin"
        Me.ifmin.Size = New System.Drawing.Size(122, 32)
        Me.ifmin.TabIndex = 105
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(58, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 24)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "Client #"
        '
        'IFMY
        '
        Me.IFMY.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.IFMY.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.IFMY.FlatAppearance.BorderSize = 2
        Me.IFMY.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.IFMY.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.IFMY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IFMY.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IFMY.Location = New System.Drawing.Point(326, 99)
        Me.IFMY.Name = "IFMY"
        Me.IFMY.Size = New System.Drawing.Size(120, 50)
        Me.IFMY.TabIndex = 107
        Me.IFMY.Text = "Enter"
        Me.IFMY.UseVisualStyleBackColor = False
        '
        'ifm1
        '
        Me.ifm1.AutoSize = True
        Me.ifm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ifm1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ifm1.Location = New System.Drawing.Point(844, 112)
        Me.ifm1.Name = "ifm1"
        Me.ifm1.Size = New System.Drawing.Size(51, 31)
        Me.ifm1.TabIndex = 121
        Me.ifm1.Text = "ifm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(703, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 27)
        Me.Label2.TabIndex = 120
        Me.Label2.Text = "Last Client #"
        '
        'Search
        '
        Me.Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Search.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Search.FlatAppearance.BorderSize = 2
        Me.Search.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Search.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Search.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Search.Location = New System.Drawing.Point(512, 99)
        Me.Search.Name = "Search"
        Me.Search.Size = New System.Drawing.Size(120, 50)
        Me.Search.TabIndex = 122
        Me.Search.Text = "Search"
        Me.Search.UseVisualStyleBackColor = False
        '
        'NumPnl1
        '
        Me.NumPnl1.Location = New System.Drawing.Point(696, 92)
        Me.NumPnl1.Name = "NumPnl1"
        Me.NumPnl1.Size = New System.Drawing.Size(274, 79)
        Me.NumPnl1.TabIndex = 128
        '
        'PantryT
        '
        Me.PantryT.AutoSize = True
        Me.PantryT.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PantryT.Location = New System.Drawing.Point(743, 223)
        Me.PantryT.Name = "PantryT"
        Me.PantryT.Size = New System.Drawing.Size(128, 24)
        Me.PantryT.TabIndex = 126
        Me.PantryT.Text = "Pantry Type:"
        Me.PantryT.Visible = False
        '
        'NumPnl2
        '
        Me.NumPnl2.Location = New System.Drawing.Point(47, 92)
        Me.NumPnl2.Name = "NumPnl2"
        Me.NumPnl2.Size = New System.Drawing.Size(421, 65)
        Me.NumPnl2.TabIndex = 127
        '
        'CfgScrn
        '
        Me.CfgScrn.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CfgScrn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CfgScrn.FlatAppearance.BorderSize = 2
        Me.CfgScrn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CfgScrn.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CfgScrn.Location = New System.Drawing.Point(28, 494)
        Me.CfgScrn.Name = "CfgScrn"
        Me.CfgScrn.Size = New System.Drawing.Size(199, 39)
        Me.CfgScrn.TabIndex = 132
        Me.CfgScrn.Text = "Config Screen"
        Me.CfgScrn.UseVisualStyleBackColor = False
        '
        'FP
        '
        Me.FP.AutoSize = True
        Me.FP.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FP.Location = New System.Drawing.Point(748, 254)
        Me.FP.Name = "FP"
        Me.FP.Size = New System.Drawing.Size(89, 28)
        Me.FP.TabIndex = 135
        Me.FP.TabStop = True
        Me.FP.Text = "Pantry"
        Me.FP.UseVisualStyleBackColor = True
        Me.FP.Visible = False
        '
        'CP
        '
        Me.CP.AutoSize = True
        Me.CP.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CP.Location = New System.Drawing.Point(748, 318)
        Me.CP.Name = "CP"
        Me.CP.Size = New System.Drawing.Size(103, 28)
        Me.CP.TabIndex = 136
        Me.CP.TabStop = True
        Me.CP.Text = "Clothing"
        Me.CP.UseVisualStyleBackColor = True
        Me.CP.Visible = False
        '
        'SP
        '
        Me.SP.AutoSize = True
        Me.SP.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SP.Location = New System.Drawing.Point(748, 286)
        Me.SP.Name = "SP"
        Me.SP.Size = New System.Drawing.Size(111, 28)
        Me.SP.TabIndex = 137
        Me.SP.TabStop = True
        Me.SP.Text = "Services"
        Me.SP.UseVisualStyleBackColor = True
        Me.SP.Visible = False
        '
        'StartM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.SP)
        Me.Controls.Add(Me.CP)
        Me.Controls.Add(Me.FP)
        Me.Controls.Add(Me.CfgScrn)
        Me.Controls.Add(Me.NumPnl1)
        Me.Controls.Add(Me.NumPnl2)
        Me.Controls.Add(Me.PantryT)
        Me.Controls.Add(Me.ifm1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Search)
        Me.Controls.Add(Me.IFMY)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ifmin)
        Me.Controls.Add(Me.EX)
        Me.Controls.Add(Me.HomelessPanel)
        Me.Controls.Add(Me.Choose)
        Me.Controls.Add(Me.Lbutton)
        Me.Controls.Add(Me.Title1)
        Me.Controls.Add(Me.Start1)
        Me.Name = "StartM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Food Bank Data Collection System"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.HomelessPanel.ResumeLayout(False)
        Me.HomelessPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents yes As System.Windows.Forms.Button
    Friend WithEvents Title1 As System.Windows.Forms.Label
    Friend WithEvents no As System.Windows.Forms.Button
    Friend WithEvents LHome As System.Windows.Forms.Label
    Friend WithEvents Desc2 As System.Windows.Forms.Label
    Friend WithEvents Lbutton As System.Windows.Forms.Button
    Friend WithEvents Choose As System.Windows.Forms.Label
    Friend WithEvents EX As System.Windows.Forms.Button
    Friend WithEvents HomelessPanel As System.Windows.Forms.Panel
    Friend WithEvents Start1 As System.Windows.Forms.Button
    Friend WithEvents ifmin As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IFMY As System.Windows.Forms.Button
    Friend WithEvents ifm1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Search As System.Windows.Forms.Button
    Friend WithEvents NumPnl1 As System.Windows.Forms.Panel
    Friend WithEvents PantryT As System.Windows.Forms.Label
    Friend WithEvents NumPnl2 As System.Windows.Forms.Panel
    Friend WithEvents CfgScrn As System.Windows.Forms.Button
    Friend WithEvents FP As System.Windows.Forms.RadioButton
    Friend WithEvents CP As System.Windows.Forms.RadioButton
    Friend WithEvents SP As System.Windows.Forms.RadioButton
End Class
