<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clothing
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
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.Hhldin1 = New System.Windows.Forms.Label
        Me.Lbl4 = New System.Windows.Forms.Label
        Me.Hhlda1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.IFMbox = New System.Windows.Forms.Label
        Me.Namebox = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.AMQ1 = New System.Windows.Forms.Label
        Me.InfQ1 = New System.Windows.Forms.Label
        Me.GQ1 = New System.Windows.Forms.Label
        Me.BQ1 = New System.Windows.Forms.Label
        Me.AFQ1 = New System.Windows.Forms.Label
        Me.AMQ = New System.Windows.Forms.Label
        Me.INFQ = New System.Windows.Forms.Label
        Me.GQ = New System.Windows.Forms.Label
        Me.BQ = New System.Windows.Forms.Label
        Me.AFQ = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Hhldin1
        '
        Me.Hhldin1.AutoSize = True
        Me.Hhldin1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hhldin1.Location = New System.Drawing.Point(861, 24)
        Me.Hhldin1.Name = "Hhldin1"
        Me.Hhldin1.Size = New System.Drawing.Size(21, 22)
        Me.Hhldin1.TabIndex = 84
        Me.Hhldin1.Text = "#"
        '
        'Lbl4
        '
        Me.Lbl4.AutoSize = True
        Me.Lbl4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl4.Location = New System.Drawing.Point(829, 24)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Size = New System.Drawing.Size(37, 22)
        Me.Lbl4.TabIndex = 83
        Me.Lbl4.Text = "Inf:"
        '
        'Hhlda1
        '
        Me.Hhlda1.AutoSize = True
        Me.Hhlda1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hhlda1.Location = New System.Drawing.Point(764, 24)
        Me.Hhlda1.Name = "Hhlda1"
        Me.Hhlda1.Size = New System.Drawing.Size(21, 22)
        Me.Hhlda1.TabIndex = 75
        Me.Hhlda1.Text = "#"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(697, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 22)
        Me.Label6.TabIndex = 74
        Me.Label6.Text = "Adults:"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PaleGreen
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 2
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(768, 491)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 36)
        Me.Button2.TabIndex = 73
        Me.Button2.Text = "Skip Printing"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(784, 346)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(147, 83)
        Me.Button1.TabIndex = 72
        Me.Button1.Text = "Print"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'IFMbox
        '
        Me.IFMbox.AutoSize = True
        Me.IFMbox.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IFMbox.Location = New System.Drawing.Point(484, 24)
        Me.IFMbox.Name = "IFMbox"
        Me.IFMbox.Size = New System.Drawing.Size(0, 22)
        Me.IFMbox.TabIndex = 67
        '
        'Namebox
        '
        Me.Namebox.AutoSize = True
        Me.Namebox.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Namebox.Location = New System.Drawing.Point(135, 24)
        Me.Namebox.Name = "Namebox"
        Me.Namebox.Size = New System.Drawing.Size(65, 22)
        Me.Namebox.TabIndex = 66
        Me.Namebox.Text = "Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(49, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 22)
        Me.Label3.TabIndex = 65
        Me.Label3.Text = "Name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(414, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 22)
        Me.Label2.TabIndex = 64
        '
        'AMQ1
        '
        Me.AMQ1.AutoSize = True
        Me.AMQ1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AMQ1.Location = New System.Drawing.Point(197, 166)
        Me.AMQ1.Name = "AMQ1"
        Me.AMQ1.Size = New System.Drawing.Size(103, 22)
        Me.AMQ1.TabIndex = 85
        Me.AMQ1.Text = "Adult Male:"
        '
        'InfQ1
        '
        Me.InfQ1.AutoSize = True
        Me.InfQ1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfQ1.Location = New System.Drawing.Point(197, 332)
        Me.InfQ1.Name = "InfQ1"
        Me.InfQ1.Size = New System.Drawing.Size(72, 22)
        Me.InfQ1.TabIndex = 86
        Me.InfQ1.Text = "Infants:"
        '
        'GQ1
        '
        Me.GQ1.AutoSize = True
        Me.GQ1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GQ1.Location = New System.Drawing.Point(197, 291)
        Me.GQ1.Name = "GQ1"
        Me.GQ1.Size = New System.Drawing.Size(54, 22)
        Me.GQ1.TabIndex = 87
        Me.GQ1.Text = "Girls:"
        '
        'BQ1
        '
        Me.BQ1.AutoSize = True
        Me.BQ1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BQ1.Location = New System.Drawing.Point(197, 250)
        Me.BQ1.Name = "BQ1"
        Me.BQ1.Size = New System.Drawing.Size(58, 22)
        Me.BQ1.TabIndex = 88
        Me.BQ1.Text = "Boys:"
        '
        'AFQ1
        '
        Me.AFQ1.AutoSize = True
        Me.AFQ1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AFQ1.Location = New System.Drawing.Point(197, 206)
        Me.AFQ1.Name = "AFQ1"
        Me.AFQ1.Size = New System.Drawing.Size(127, 22)
        Me.AFQ1.TabIndex = 89
        Me.AFQ1.Text = "Adult Female:"
        '
        'AMQ
        '
        Me.AMQ.AutoSize = True
        Me.AMQ.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AMQ.Location = New System.Drawing.Point(362, 166)
        Me.AMQ.Name = "AMQ"
        Me.AMQ.Size = New System.Drawing.Size(53, 22)
        Me.AMQ.TabIndex = 90
        Me.AMQ.Text = "AMQ"
        '
        'INFQ
        '
        Me.INFQ.AutoSize = True
        Me.INFQ.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INFQ.Location = New System.Drawing.Point(362, 332)
        Me.INFQ.Name = "INFQ"
        Me.INFQ.Size = New System.Drawing.Size(56, 22)
        Me.INFQ.TabIndex = 91
        Me.INFQ.Text = "INFQ"
        '
        'GQ
        '
        Me.GQ.AutoSize = True
        Me.GQ.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GQ.Location = New System.Drawing.Point(362, 291)
        Me.GQ.Name = "GQ"
        Me.GQ.Size = New System.Drawing.Size(40, 22)
        Me.GQ.TabIndex = 92
        Me.GQ.Text = "GQ"
        '
        'BQ
        '
        Me.BQ.AutoSize = True
        Me.BQ.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BQ.Location = New System.Drawing.Point(362, 250)
        Me.BQ.Name = "BQ"
        Me.BQ.Size = New System.Drawing.Size(38, 22)
        Me.BQ.TabIndex = 93
        Me.BQ.Text = "BQ"
        '
        'AFQ
        '
        Me.AFQ.AutoSize = True
        Me.AFQ.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AFQ.Location = New System.Drawing.Point(362, 206)
        Me.AFQ.Name = "AFQ"
        Me.AFQ.Size = New System.Drawing.Size(50, 22)
        Me.AFQ.TabIndex = 94
        Me.AFQ.Text = "AFQ"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(197, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 22)
        Me.Label10.TabIndex = 96
        Me.Label10.Text = "Clothing For:"
        '
        'Clothing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.AFQ)
        Me.Controls.Add(Me.BQ)
        Me.Controls.Add(Me.GQ)
        Me.Controls.Add(Me.INFQ)
        Me.Controls.Add(Me.AMQ)
        Me.Controls.Add(Me.AFQ1)
        Me.Controls.Add(Me.BQ1)
        Me.Controls.Add(Me.GQ1)
        Me.Controls.Add(Me.InfQ1)
        Me.Controls.Add(Me.AMQ1)
        Me.Controls.Add(Me.Hhldin1)
        Me.Controls.Add(Me.Lbl4)
        Me.Controls.Add(Me.Hhlda1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.IFMbox)
        Me.Controls.Add(Me.Namebox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Name = "Clothing"
        Me.Text = "Clothing"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Hhldin1 As System.Windows.Forms.Label
    Friend WithEvents Lbl4 As System.Windows.Forms.Label
    Friend WithEvents Hhlda1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents IFMbox As System.Windows.Forms.Label
    Friend WithEvents Namebox As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AMQ1 As System.Windows.Forms.Label
    Friend WithEvents InfQ1 As System.Windows.Forms.Label
    Friend WithEvents GQ1 As System.Windows.Forms.Label
    Friend WithEvents BQ1 As System.Windows.Forms.Label
    Friend WithEvents AFQ1 As System.Windows.Forms.Label
    Friend WithEvents AMQ As System.Windows.Forms.Label
    Friend WithEvents INFQ As System.Windows.Forms.Label
    Friend WithEvents GQ As System.Windows.Forms.Label
    Friend WithEvents BQ As System.Windows.Forms.Label
    Friend WithEvents AFQ As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
