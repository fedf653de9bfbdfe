<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FoodScrn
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.Namebox = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.IFMbox = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.adults = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.children = New System.Windows.Forms.Label
        Me.Lbl4 = New System.Windows.Forms.Label
        Me.infants = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.ItemsLB = New System.Windows.Forms.ListBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(49, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Name:"
        '
        'Namebox
        '
        Me.Namebox.AutoSize = True
        Me.Namebox.Location = New System.Drawing.Point(125, 24)
        Me.Namebox.Name = "Namebox"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(414, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Client #"
        '
        'IFMbox
        '
        Me.IFMbox.AutoSize = True
        Me.IFMbox.Location = New System.Drawing.Point(500, 24)
        Me.IFMbox.Name = "IFMbox"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(600, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Adults:"
        '
        'adults
        '
        Me.adults.AutoSize = True
        Me.adults.Location = New System.Drawing.Point(675, 24)
        Me.adults.Name = "adults"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(715, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Children:"
        '
        'children
        '
        Me.children.AutoSize = True
        Me.children.Location = New System.Drawing.Point(805, 24)
        Me.children.Name = "children"
        '
        'Lbl4
        '
        Me.Lbl4.AutoSize = True
        Me.Lbl4.Location = New System.Drawing.Point(845, 24)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Text = "Inf:"
        '
        'infants
        '
        Me.infants.AutoSize = True
        Me.infants.Location = New System.Drawing.Point(885, 24)
        Me.infants.Name = "infants"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(197, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Food For Household:"
        '
        'ItemsLB
        '
        Me.ItemsLB.Location = New System.Drawing.Point(197, 125)
        Me.ItemsLB.Name = "ItemsLB"
        Me.ItemsLB.Size = New System.Drawing.Size(450, 380)
        Me.ItemsLB.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(768, 346)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(190, 60)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Print"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(768, 445)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(190, 60)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Skip Printing"
        '
        'FoodScrn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ItemsLB)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.infants)
        Me.Controls.Add(Me.Lbl4)
        Me.Controls.Add(Me.children)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.adults)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.IFMbox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Namebox)
        Me.Controls.Add(Me.Label3)
        Me.Name = "FoodScrn"
        Me.Text = "Food Pantry"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Namebox As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents IFMbox As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents adults As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents children As System.Windows.Forms.Label
    Friend WithEvents Lbl4 As System.Windows.Forms.Label
    Friend WithEvents infants As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ItemsLB As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
