<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Questions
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
        Me.List2 = New System.Windows.Forms.CheckedListBox
        Me.List1 = New System.Windows.Forms.CheckedListBox
        Me.SaveBtn = New System.Windows.Forms.Button
        Me.BackAddr = New System.Windows.Forms.Button
        Me.CB10 = New System.Windows.Forms.CheckBox
        Me.CB11 = New System.Windows.Forms.CheckBox
        Me.CB13 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RB7 = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.RB8 = New System.Windows.Forms.RadioButton
        Me.Group1 = New System.Windows.Forms.GroupBox
        Me.RB4 = New System.Windows.Forms.CheckBox
        Me.RB3 = New System.Windows.Forms.CheckBox
        Me.RB2 = New System.Windows.Forms.CheckBox
        Me.RB1 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Cnum = New System.Windows.Forms.TextBox
        Me.GroupBox2.SuspendLayout()
        Me.Group1.SuspendLayout()
        Me.SuspendLayout()
        '
        'List2
        '
        Me.List2.BackColor = System.Drawing.Color.MintCream
        Me.List2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List2.ColumnWidth = 300
        Me.List2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List2.FormattingEnabled = True
        Me.List2.Items.AddRange(New Object() {"Ethnicity", "Education", "Family Type", "Income Type", "Income Level", "Housing Type", "WIC", "ESG Subpopulation", "Female Headed Hhld"})
        Me.List2.Location = New System.Drawing.Point(508, 124)
        Me.List2.MultiColumn = True
        Me.List2.Name = "List2"
        Me.List2.Size = New System.Drawing.Size(315, 340)
        Me.List2.TabIndex = 134
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.Color.MintCream
        Me.List1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List1.ColumnWidth = 300
        Me.List1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.List1.FormattingEnabled = True
        Me.List1.Items.AddRange(New Object() {"Homeless", "Name", "Address", "Household Size", "Age/Sex", "Family Ages/Sex", "Health Insurance", "Disability", "Food Stamps"})
        Me.List1.Location = New System.Drawing.Point(16, 124)
        Me.List1.MultiColumn = True
        Me.List1.Name = "List1"
        Me.List1.Size = New System.Drawing.Size(264, 340)
        Me.List1.TabIndex = 135
        '
        'SaveBtn
        '
        Me.SaveBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SaveBtn.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.SaveBtn.FlatAppearance.BorderSize = 2
        Me.SaveBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SaveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBtn.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveBtn.Location = New System.Drawing.Point(725, 448)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(238, 52)
        Me.SaveBtn.TabIndex = 136
        Me.SaveBtn.Text = "Save Changes"
        Me.SaveBtn.UseVisualStyleBackColor = False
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
        Me.BackAddr.TabIndex = 137
        Me.BackAddr.Text = "Back"
        Me.BackAddr.UseVisualStyleBackColor = False
        '
        'CB10
        '
        Me.CB10.AutoSize = True
        Me.CB10.Location = New System.Drawing.Point(295, 340)
        Me.CB10.Name = "CB10"
        Me.CB10.Size = New System.Drawing.Size(15, 14)
        Me.CB10.TabIndex = 138
        Me.CB10.UseVisualStyleBackColor = True
        '
        'CB11
        '
        Me.CB11.AutoSize = True
        Me.CB11.Location = New System.Drawing.Point(295, 372)
        Me.CB11.Name = "CB11"
        Me.CB11.Size = New System.Drawing.Size(15, 14)
        Me.CB11.TabIndex = 139
        Me.CB11.UseVisualStyleBackColor = True
        '
        'CB13
        '
        Me.CB13.AutoSize = True
        Me.CB13.Location = New System.Drawing.Point(690, 134)
        Me.CB13.Name = "CB13"
        Me.CB13.Size = New System.Drawing.Size(15, 14)
        Me.CB13.TabIndex = 140
        Me.CB13.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(316, 340)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 13)
        Me.Label1.TabIndex = 141
        Me.Label1.Text = "Collect # of family members?"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(316, 372)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 13)
        Me.Label2.TabIndex = 142
        Me.Label2.Text = "Collect # of family members?"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(711, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(178, 13)
        Me.Label3.TabIndex = 143
        Me.Label3.Text = "Also collect for each family member?"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.MintCream
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox2.Controls.Add(Me.RB7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.RB8)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(508, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(140, 56)
        Me.GroupBox2.TabIndex = 150
        Me.GroupBox2.TabStop = False
        '
        'RB7
        '
        Me.RB7.AutoSize = True
        Me.RB7.Location = New System.Drawing.Point(8, 33)
        Me.RB7.Name = "RB7"
        Me.RB7.Size = New System.Drawing.Size(43, 17)
        Me.RB7.TabIndex = 120
        Me.RB7.TabStop = True
        Me.RB7.Text = "Yes"
        Me.RB7.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 18)
        Me.Label6.TabIndex = 147
        Me.Label6.Text = "Distribution Sites?"
        '
        'RB8
        '
        Me.RB8.AutoSize = True
        Me.RB8.Location = New System.Drawing.Point(75, 33)
        Me.RB8.Name = "RB8"
        Me.RB8.Size = New System.Drawing.Size(39, 17)
        Me.RB8.TabIndex = 121
        Me.RB8.TabStop = True
        Me.RB8.Text = "No"
        Me.RB8.UseVisualStyleBackColor = True
        '
        'Group1
        '
        Me.Group1.Controls.Add(Me.RB4)
        Me.Group1.Controls.Add(Me.RB3)
        Me.Group1.Controls.Add(Me.RB2)
        Me.Group1.Controls.Add(Me.RB1)
        Me.Group1.Controls.Add(Me.Label4)
        Me.Group1.Location = New System.Drawing.Point(308, 21)
        Me.Group1.Name = "Group1"
        Me.Group1.Size = New System.Drawing.Size(135, 127)
        Me.Group1.TabIndex = 149
        Me.Group1.TabStop = False
        '
        'RB4
        '
        Me.RB4.AutoSize = True
        Me.RB4.Location = New System.Drawing.Point(17, 78)
        Me.RB4.Name = "RB4"
        Me.RB4.Size = New System.Drawing.Size(67, 17)
        Me.RB4.TabIndex = 143
        Me.RB4.Text = "Services"
        Me.RB4.UseVisualStyleBackColor = True
        '
        'RB3
        '
        Me.RB3.AutoSize = True
        Me.RB3.Location = New System.Drawing.Point(17, 101)
        Me.RB3.Name = "RB3"
        Me.RB3.Size = New System.Drawing.Size(64, 17)
        Me.RB3.TabIndex = 142
        Me.RB3.Text = "Clothing"
        Me.RB3.UseVisualStyleBackColor = True
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.Location = New System.Drawing.Point(17, 55)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(56, 17)
        Me.RB2.TabIndex = 141
        Me.RB2.Text = "Pantry"
        Me.RB2.UseVisualStyleBackColor = True
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Location = New System.Drawing.Point(17, 32)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(52, 17)
        Me.RB1.TabIndex = 140
        Me.RB1.Text = "None"
        Me.RB1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 18)
        Me.Label4.TabIndex = 139
        Me.Label4.Text = "Options:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(820, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(116, 24)
        Me.Label5.TabIndex = 151
        Me.Label5.Text = "Next Client #"
        '
        'Cnum
        '
        Me.Cnum.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cnum.Location = New System.Drawing.Point(824, 76)
        Me.Cnum.Name = "Cnum"
        Me.Cnum.Size = New System.Drawing.Size(124, 26)
        Me.Cnum.TabIndex = 152
        '
        'Questions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.Cnum)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Group1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CB13)
        Me.Controls.Add(Me.CB11)
        Me.Controls.Add(Me.CB10)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.List2)
        Me.Name = "Questions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Questions"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Group1.ResumeLayout(False)
        Me.Group1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents List2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents List1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents CB10 As System.Windows.Forms.CheckBox
    Friend WithEvents CB11 As System.Windows.Forms.CheckBox
    Friend WithEvents CB13 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RB7 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RB8 As System.Windows.Forms.RadioButton
    Friend WithEvents Group1 As System.Windows.Forms.GroupBox
    Friend WithEvents RB3 As System.Windows.Forms.CheckBox
    Friend WithEvents RB2 As System.Windows.Forms.CheckBox
    Friend WithEvents RB1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RB4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Cnum As System.Windows.Forms.TextBox
End Class
