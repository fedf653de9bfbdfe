<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ServicesPrint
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Namebox = New System.Windows.Forms.Label
        Me.IFMbox = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.Button2 = New System.Windows.Forms.Button
        Me.Hhldin1 = New System.Windows.Forms.Label
        Me.Lbl4 = New System.Windows.Forms.Label
        Me.Hhlda1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.CB1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Date1 = New System.Windows.Forms.Label
        Me.PV1 = New System.Windows.Forms.Label
        Me.PV2 = New System.Windows.Forms.Label
        Me.PV3 = New System.Windows.Forms.Label
        Me.PV4 = New System.Windows.Forms.Label
        Me.PV5 = New System.Windows.Forms.Label
        Me.PV6 = New System.Windows.Forms.Label
        Me.PV7 = New System.Windows.Forms.Label
        Me.PV8 = New System.Windows.Forms.Label
        Me.PV9 = New System.Windows.Forms.Label
        Me.DD1 = New System.Windows.Forms.ComboBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.DD2 = New System.Windows.Forms.ComboBox
        Me.DD3 = New System.Windows.Forms.ComboBox
        Me.DD4 = New System.Windows.Forms.ComboBox
        Me.DD5 = New System.Windows.Forms.ComboBox
        Me.DD6 = New System.Windows.Forms.ComboBox
        Me.DD7 = New System.Windows.Forms.ComboBox
        Me.DD8 = New System.Windows.Forms.ComboBox
        Me.DD9 = New System.Windows.Forms.ComboBox
        Me.CB2 = New System.Windows.Forms.TextBox
        Me.CB3 = New System.Windows.Forms.TextBox
        Me.CB4 = New System.Windows.Forms.TextBox
        Me.CB5 = New System.Windows.Forms.TextBox
        Me.CB6 = New System.Windows.Forms.TextBox
        Me.CB7 = New System.Windows.Forms.TextBox
        Me.CB8 = New System.Windows.Forms.TextBox
        Me.CB9 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(473, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 22)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Client #:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(65, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 22)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Name:"
        '
        'Namebox
        '
        Me.Namebox.AutoSize = True
        Me.Namebox.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Namebox.Location = New System.Drawing.Point(151, 24)
        Me.Namebox.Name = "Namebox"
        Me.Namebox.Size = New System.Drawing.Size(65, 22)
        Me.Namebox.TabIndex = 23
        Me.Namebox.Text = "Name:"
        '
        'IFMbox
        '
        Me.IFMbox.AutoSize = True
        Me.IFMbox.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IFMbox.Location = New System.Drawing.Point(543, 24)
        Me.IFMbox.Name = "IFMbox"
        Me.IFMbox.Size = New System.Drawing.Size(58, 22)
        Me.IFMbox.TabIndex = 24
        Me.IFMbox.Text = "Client"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(800, 346)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(147, 83)
        Me.Button1.TabIndex = 29
        Me.Button1.Text = "Print"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PaleGreen
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 2
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(784, 482)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 36)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Skip Printing"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Hhldin1
        '
        Me.Hhldin1.AutoSize = True
        Me.Hhldin1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hhldin1.Location = New System.Drawing.Point(926, 24)
        Me.Hhldin1.Name = "Hhldin1"
        Me.Hhldin1.Size = New System.Drawing.Size(21, 22)
        Me.Hhldin1.TabIndex = 44
        Me.Hhldin1.Text = "#"
        '
        'Lbl4
        '
        Me.Lbl4.AutoSize = True
        Me.Lbl4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl4.Location = New System.Drawing.Point(845, 24)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Size = New System.Drawing.Size(85, 22)
        Me.Lbl4.TabIndex = 43
        Me.Lbl4.Text = "Children:"
        '
        'Hhlda1
        '
        Me.Hhlda1.AutoSize = True
        Me.Hhlda1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hhlda1.Location = New System.Drawing.Point(780, 24)
        Me.Hhlda1.Name = "Hhlda1"
        Me.Hhlda1.Size = New System.Drawing.Size(21, 22)
        Me.Hhlda1.TabIndex = 32
        Me.Hhlda1.Text = "#"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(713, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 22)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Adults:"
        '
        'CB1
        '
        Me.CB1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB1.Location = New System.Drawing.Point(315, 106)
        Me.CB1.Name = "CB1"
        Me.CB1.Size = New System.Drawing.Size(39, 26)
        Me.CB1.TabIndex = 45
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(425, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 18)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "Last Visit: "
        '
        'Date1
        '
        Me.Date1.AutoSize = True
        Me.Date1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Date1.Location = New System.Drawing.Point(502, 73)
        Me.Date1.Name = "Date1"
        Me.Date1.Size = New System.Drawing.Size(43, 18)
        Me.Date1.TabIndex = 70
        Me.Date1.Text = "date "
        '
        'PV1
        '
        Me.PV1.AutoSize = True
        Me.PV1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PV1.Location = New System.Drawing.Point(425, 109)
        Me.PV1.Name = "PV1"
        Me.PV1.Size = New System.Drawing.Size(77, 18)
        Me.PV1.TabIndex = 71
        Me.PV1.Text = "Prev Item "
        '
        'PV2
        '
        Me.PV2.AutoSize = True
        Me.PV2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PV2.Location = New System.Drawing.Point(425, 151)
        Me.PV2.Name = "PV2"
        Me.PV2.Size = New System.Drawing.Size(77, 18)
        Me.PV2.TabIndex = 72
        Me.PV2.Text = "Prev Item "
        '
        'PV3
        '
        Me.PV3.AutoSize = True
        Me.PV3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PV3.Location = New System.Drawing.Point(425, 193)
        Me.PV3.Name = "PV3"
        Me.PV3.Size = New System.Drawing.Size(77, 18)
        Me.PV3.TabIndex = 73
        Me.PV3.Text = "Prev Item "
        '
        'PV4
        '
        Me.PV4.AutoSize = True
        Me.PV4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PV4.Location = New System.Drawing.Point(425, 235)
        Me.PV4.Name = "PV4"
        Me.PV4.Size = New System.Drawing.Size(77, 18)
        Me.PV4.TabIndex = 74
        Me.PV4.Text = "Prev Item "
        '
        'PV5
        '
        Me.PV5.AutoSize = True
        Me.PV5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PV5.Location = New System.Drawing.Point(425, 277)
        Me.PV5.Name = "PV5"
        Me.PV5.Size = New System.Drawing.Size(77, 18)
        Me.PV5.TabIndex = 75
        Me.PV5.Text = "Prev Item "
        '
        'PV6
        '
        Me.PV6.AutoSize = True
        Me.PV6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PV6.Location = New System.Drawing.Point(425, 319)
        Me.PV6.Name = "PV6"
        Me.PV6.Size = New System.Drawing.Size(77, 18)
        Me.PV6.TabIndex = 76
        Me.PV6.Text = "Prev Item "
        '
        'PV7
        '
        Me.PV7.AutoSize = True
        Me.PV7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PV7.Location = New System.Drawing.Point(425, 361)
        Me.PV7.Name = "PV7"
        Me.PV7.Size = New System.Drawing.Size(77, 18)
        Me.PV7.TabIndex = 77
        Me.PV7.Text = "Prev Item "
        '
        'PV8
        '
        Me.PV8.AutoSize = True
        Me.PV8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PV8.Location = New System.Drawing.Point(425, 403)
        Me.PV8.Name = "PV8"
        Me.PV8.Size = New System.Drawing.Size(77, 18)
        Me.PV8.TabIndex = 78
        Me.PV8.Text = "Prev Item "
        '
        'PV9
        '
        Me.PV9.AutoSize = True
        Me.PV9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PV9.Location = New System.Drawing.Point(425, 445)
        Me.PV9.Name = "PV9"
        Me.PV9.Size = New System.Drawing.Size(77, 18)
        Me.PV9.TabIndex = 79
        Me.PV9.Text = "Prev Item "
        '
        'DD1
        '
        Me.DD1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD1.FormattingEnabled = True
        Me.DD1.Location = New System.Drawing.Point(25, 106)
        Me.DD1.Name = "DD1"
        Me.DD1.Size = New System.Drawing.Size(226, 26)
        Me.DD1.TabIndex = 83
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Gold
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 2
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(25, 493)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 36)
        Me.Button3.TabIndex = 84
        Me.Button3.Text = "Add Service"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(92, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 22)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "Service"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(311, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 22)
        Me.Label5.TabIndex = 86
        Me.Label5.Text = "Units"
        '
        'DD2
        '
        Me.DD2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD2.FormattingEnabled = True
        Me.DD2.Location = New System.Drawing.Point(25, 148)
        Me.DD2.Name = "DD2"
        Me.DD2.Size = New System.Drawing.Size(226, 26)
        Me.DD2.TabIndex = 87
        '
        'DD3
        '
        Me.DD3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD3.FormattingEnabled = True
        Me.DD3.Location = New System.Drawing.Point(25, 190)
        Me.DD3.Name = "DD3"
        Me.DD3.Size = New System.Drawing.Size(226, 26)
        Me.DD3.TabIndex = 88
        '
        'DD4
        '
        Me.DD4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD4.FormattingEnabled = True
        Me.DD4.Location = New System.Drawing.Point(25, 232)
        Me.DD4.Name = "DD4"
        Me.DD4.Size = New System.Drawing.Size(226, 26)
        Me.DD4.TabIndex = 89
        '
        'DD5
        '
        Me.DD5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD5.FormattingEnabled = True
        Me.DD5.Location = New System.Drawing.Point(25, 274)
        Me.DD5.Name = "DD5"
        Me.DD5.Size = New System.Drawing.Size(226, 26)
        Me.DD5.TabIndex = 90
        '
        'DD6
        '
        Me.DD6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD6.FormattingEnabled = True
        Me.DD6.Location = New System.Drawing.Point(25, 316)
        Me.DD6.Name = "DD6"
        Me.DD6.Size = New System.Drawing.Size(226, 26)
        Me.DD6.TabIndex = 91
        '
        'DD7
        '
        Me.DD7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD7.FormattingEnabled = True
        Me.DD7.Location = New System.Drawing.Point(25, 358)
        Me.DD7.Name = "DD7"
        Me.DD7.Size = New System.Drawing.Size(226, 26)
        Me.DD7.TabIndex = 92
        '
        'DD8
        '
        Me.DD8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD8.FormattingEnabled = True
        Me.DD8.Location = New System.Drawing.Point(25, 400)
        Me.DD8.Name = "DD8"
        Me.DD8.Size = New System.Drawing.Size(226, 26)
        Me.DD8.TabIndex = 93
        '
        'DD9
        '
        Me.DD9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DD9.FormattingEnabled = True
        Me.DD9.Location = New System.Drawing.Point(25, 442)
        Me.DD9.Name = "DD9"
        Me.DD9.Size = New System.Drawing.Size(226, 26)
        Me.DD9.TabIndex = 94
        '
        'CB2
        '
        Me.CB2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB2.Location = New System.Drawing.Point(315, 148)
        Me.CB2.Name = "CB2"
        Me.CB2.Size = New System.Drawing.Size(39, 26)
        Me.CB2.TabIndex = 95
        '
        'CB3
        '
        Me.CB3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB3.Location = New System.Drawing.Point(315, 190)
        Me.CB3.Name = "CB3"
        Me.CB3.Size = New System.Drawing.Size(39, 26)
        Me.CB3.TabIndex = 96
        '
        'CB4
        '
        Me.CB4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB4.Location = New System.Drawing.Point(315, 232)
        Me.CB4.Name = "CB4"
        Me.CB4.Size = New System.Drawing.Size(39, 26)
        Me.CB4.TabIndex = 97
        '
        'CB5
        '
        Me.CB5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB5.Location = New System.Drawing.Point(315, 274)
        Me.CB5.Name = "CB5"
        Me.CB5.Size = New System.Drawing.Size(39, 26)
        Me.CB5.TabIndex = 98
        '
        'CB6
        '
        Me.CB6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB6.Location = New System.Drawing.Point(315, 316)
        Me.CB6.Name = "CB6"
        Me.CB6.Size = New System.Drawing.Size(39, 26)
        Me.CB6.TabIndex = 99
        '
        'CB7
        '
        Me.CB7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB7.Location = New System.Drawing.Point(315, 358)
        Me.CB7.Name = "CB7"
        Me.CB7.Size = New System.Drawing.Size(39, 26)
        Me.CB7.TabIndex = 100
        '
        'CB8
        '
        Me.CB8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB8.Location = New System.Drawing.Point(315, 400)
        Me.CB8.Name = "CB8"
        Me.CB8.Size = New System.Drawing.Size(39, 26)
        Me.CB8.TabIndex = 101
        '
        'CB9
        '
        Me.CB9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB9.Location = New System.Drawing.Point(315, 442)
        Me.CB9.Name = "CB9"
        Me.CB9.Size = New System.Drawing.Size(39, 26)
        Me.CB9.TabIndex = 102
        '
        'ServicesPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.CB9)
        Me.Controls.Add(Me.CB8)
        Me.Controls.Add(Me.CB7)
        Me.Controls.Add(Me.CB6)
        Me.Controls.Add(Me.CB5)
        Me.Controls.Add(Me.CB4)
        Me.Controls.Add(Me.CB3)
        Me.Controls.Add(Me.CB2)
        Me.Controls.Add(Me.DD9)
        Me.Controls.Add(Me.DD8)
        Me.Controls.Add(Me.DD7)
        Me.Controls.Add(Me.DD6)
        Me.Controls.Add(Me.DD5)
        Me.Controls.Add(Me.DD4)
        Me.Controls.Add(Me.DD3)
        Me.Controls.Add(Me.DD2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.DD1)
        Me.Controls.Add(Me.PV9)
        Me.Controls.Add(Me.PV8)
        Me.Controls.Add(Me.PV7)
        Me.Controls.Add(Me.PV6)
        Me.Controls.Add(Me.PV5)
        Me.Controls.Add(Me.PV4)
        Me.Controls.Add(Me.PV3)
        Me.Controls.Add(Me.PV2)
        Me.Controls.Add(Me.PV1)
        Me.Controls.Add(Me.Date1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CB1)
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
        Me.Name = "ServicesPrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ServicesPrint"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Namebox As System.Windows.Forms.Label
    Friend WithEvents IFMbox As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Hhldin1 As System.Windows.Forms.Label
    Friend WithEvents Lbl4 As System.Windows.Forms.Label
    Friend WithEvents Hhlda1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CB1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Date1 As System.Windows.Forms.Label
    Friend WithEvents PV1 As System.Windows.Forms.Label
    Friend WithEvents PV2 As System.Windows.Forms.Label
    Friend WithEvents PV3 As System.Windows.Forms.Label
    Friend WithEvents PV4 As System.Windows.Forms.Label
    Friend WithEvents PV5 As System.Windows.Forms.Label
    Friend WithEvents PV6 As System.Windows.Forms.Label
    Friend WithEvents PV7 As System.Windows.Forms.Label
    Friend WithEvents PV8 As System.Windows.Forms.Label
    Friend WithEvents PV9 As System.Windows.Forms.Label
    Friend WithEvents DD1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DD2 As System.Windows.Forms.ComboBox
    Friend WithEvents DD3 As System.Windows.Forms.ComboBox
    Friend WithEvents DD4 As System.Windows.Forms.ComboBox
    Friend WithEvents DD5 As System.Windows.Forms.ComboBox
    Friend WithEvents DD6 As System.Windows.Forms.ComboBox
    Friend WithEvents DD7 As System.Windows.Forms.ComboBox
    Friend WithEvents DD8 As System.Windows.Forms.ComboBox
    Friend WithEvents DD9 As System.Windows.Forms.ComboBox
    Friend WithEvents CB2 As System.Windows.Forms.TextBox
    Friend WithEvents CB3 As System.Windows.Forms.TextBox
    Friend WithEvents CB4 As System.Windows.Forms.TextBox
    Friend WithEvents CB5 As System.Windows.Forms.TextBox
    Friend WithEvents CB6 As System.Windows.Forms.TextBox
    Friend WithEvents CB7 As System.Windows.Forms.TextBox
    Friend WithEvents CB8 As System.Windows.Forms.TextBox
    Friend WithEvents CB9 As System.Windows.Forms.TextBox
End Class
