<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Config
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
        Me.ColDate = New System.Windows.Forms.MonthCalendar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AddEdit = New System.Windows.Forms.Button()
        Me.EX = New System.Windows.Forms.Button()
        Me.Site1 = New System.Windows.Forms.ComboBox()
        Me.Start1 = New System.Windows.Forms.Button()
        Me.Addr1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.QuesBox = New System.Windows.Forms.ListBox()
        Me.Vers = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColDate
        '
        Me.ColDate.Location = New System.Drawing.Point(15, 368)
        Me.ColDate.MaxSelectionCount = 1
        Me.ColDate.Name = "ColDate"
        Me.ColDate.TabIndex = 144
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 347)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 18)
        Me.Label4.TabIndex = 143
        Me.Label4.Text = "Collected Date:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.MintCream
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(429, 533)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(198, 10)
        Me.TextBox1.TabIndex = 134
        Me.TextBox1.Text = "Copyright 2010 BraveMex - All Rights Reserved"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(281, 36)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "Questionaire Items"
        '
        'AddEdit
        '
        Me.AddEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AddEdit.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.AddEdit.FlatAppearance.BorderSize = 2
        Me.AddEdit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AddEdit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.AddEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddEdit.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddEdit.Location = New System.Drawing.Point(15, 127)
        Me.AddEdit.Name = "AddEdit"
        Me.AddEdit.Size = New System.Drawing.Size(204, 68)
        Me.AddEdit.TabIndex = 130
        Me.AddEdit.Text = "Add/Edit Collection Site"
        Me.AddEdit.UseVisualStyleBackColor = False
        '
        'EX
        '
        Me.EX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EX.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.EX.FlatAppearance.BorderSize = 2
        Me.EX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EX.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EX.Location = New System.Drawing.Point(874, 469)
        Me.EX.Name = "EX"
        Me.EX.Size = New System.Drawing.Size(134, 73)
        Me.EX.TabIndex = 129
        Me.EX.Text = "Exit Program"
        Me.EX.UseVisualStyleBackColor = False
        '
        'Site1
        '
        Me.Site1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Site1.FormattingEnabled = True
        Me.Site1.Location = New System.Drawing.Point(15, 67)
        Me.Site1.Name = "Site1"
        Me.Site1.Size = New System.Drawing.Size(204, 33)
        Me.Site1.Sorted = True
        Me.Site1.TabIndex = 128
        '
        'Start1
        '
        Me.Start1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Start1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Start1.FlatAppearance.BorderSize = 2
        Me.Start1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Start1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start1.Location = New System.Drawing.Point(346, 448)
        Me.Start1.Name = "Start1"
        Me.Start1.Size = New System.Drawing.Size(368, 73)
        Me.Start1.TabIndex = 127
        Me.Start1.Text = "Start"
        Me.Start1.UseVisualStyleBackColor = False
        '
        'Addr1
        '
        Me.Addr1.AutoSize = True
        Me.Addr1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Addr1.Location = New System.Drawing.Point(10, 23)
        Me.Addr1.Name = "Addr1"
        Me.Addr1.Size = New System.Drawing.Size(223, 27)
        Me.Addr1.TabIndex = 126
        Me.Addr1.Text = "Data Collection Site"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.QuesBox)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(266, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(742, 398)
        Me.Panel1.TabIndex = 133
        '
        'QuesBox
        '
        Me.QuesBox.FormattingEnabled = True
        Me.QuesBox.Location = New System.Drawing.Point(25, 59)
        Me.QuesBox.Name = "QuesBox"
        Me.QuesBox.Size = New System.Drawing.Size(309, 329)
        Me.QuesBox.TabIndex = 107
        '
        'Vers
        '
        Me.Vers.AutoSize = True
        Me.Vers.Location = New System.Drawing.Point(973, -1)
        Me.Vers.Name = "Vers"
        Me.Vers.Size = New System.Drawing.Size(35, 13)
        Me.Vers.TabIndex = 146
        Me.Vers.Text = "V2.21"
        '
        'Config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.Vers)
        Me.Controls.Add(Me.ColDate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.AddEdit)
        Me.Controls.Add(Me.EX)
        Me.Controls.Add(Me.Site1)
        Me.Controls.Add(Me.Start1)
        Me.Controls.Add(Me.Addr1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Config"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Config"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ColDate As System.Windows.Forms.MonthCalendar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AddEdit As System.Windows.Forms.Button
    Friend WithEvents EX As System.Windows.Forms.Button
    Friend WithEvents Site1 As System.Windows.Forms.ComboBox
    Friend WithEvents Start1 As System.Windows.Forms.Button
    Friend WithEvents Addr1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents QuesBox As System.Windows.Forms.ListBox
    Friend WithEvents Vers As System.Windows.Forms.Label
End Class
