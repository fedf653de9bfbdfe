<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Profile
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AddrBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CityBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StateBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ZipBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PhoneBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ContactBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DirBox = New System.Windows.Forms.TextBox()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.BackAddr = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(800, 28)
        Me.Label1.Text = "Agency Profile"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 28)
        Me.Label2.Text = "Agency Name:"
        '
        'NameBox
        '
        Me.NameBox.Location = New System.Drawing.Point(250, 60)
        Me.NameBox.Name = "NameBox"
        Me.NameBox.Size = New System.Drawing.Size(400, 26)
        Me.NameBox.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 28)
        Me.Label3.Text = "Address:"
        '
        'AddrBox
        '
        Me.AddrBox.Location = New System.Drawing.Point(250, 100)
        Me.AddrBox.Name = "AddrBox"
        Me.AddrBox.Size = New System.Drawing.Size(400, 26)
        Me.AddrBox.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(40, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 28)
        Me.Label4.Text = "City:"
        '
        'CityBox
        '
        Me.CityBox.Location = New System.Drawing.Point(250, 140)
        Me.CityBox.Name = "CityBox"
        Me.CityBox.Size = New System.Drawing.Size(250, 26)
        Me.CityBox.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(40, 183)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 28)
        Me.Label5.Text = "State:"
        '
        'StateBox
        '
        Me.StateBox.Location = New System.Drawing.Point(250, 180)
        Me.StateBox.Name = "StateBox"
        Me.StateBox.Size = New System.Drawing.Size(60, 26)
        Me.StateBox.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(40, 223)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 28)
        Me.Label6.Text = "Zip:"
        '
        'ZipBox
        '
        Me.ZipBox.Location = New System.Drawing.Point(250, 220)
        Me.ZipBox.Name = "ZipBox"
        Me.ZipBox.Size = New System.Drawing.Size(120, 26)
        Me.ZipBox.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(40, 263)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 28)
        Me.Label7.Text = "Phone:"
        '
        'PhoneBox
        '
        Me.PhoneBox.Location = New System.Drawing.Point(250, 260)
        Me.PhoneBox.Name = "PhoneBox"
        Me.PhoneBox.Size = New System.Drawing.Size(200, 26)
        Me.PhoneBox.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(40, 303)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 28)
        Me.Label8.Text = "Contact:"
        '
        'ContactBox
        '
        Me.ContactBox.Location = New System.Drawing.Point(250, 300)
        Me.ContactBox.Name = "ContactBox"
        Me.ContactBox.Size = New System.Drawing.Size(300, 26)
        Me.ContactBox.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(40, 343)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 28)
        Me.Label9.Text = "Database Folder:"
        '
        'DirBox
        '
        Me.DirBox.Location = New System.Drawing.Point(250, 340)
        Me.DirBox.Name = "DirBox"
        Me.DirBox.Size = New System.Drawing.Size(500, 26)
        Me.DirBox.TabIndex = 7
        '
        'SaveBtn
        '
        Me.SaveBtn.Location = New System.Drawing.Point(40, 390)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(140, 36)
        Me.SaveBtn.TabIndex = 8
        Me.SaveBtn.Text = "Save"
        '
        'BackAddr
        '
        Me.BackAddr.Location = New System.Drawing.Point(200, 390)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(140, 36)
        Me.BackAddr.TabIndex = 9
        Me.BackAddr.Text = "Back"
        '
        'Profile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NameBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.AddrBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CityBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.StateBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ZipBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PhoneBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ContactBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DirBox)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.BackAddr)
        Me.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Name = "Profile"
        Me.Text = "Agency Profile"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AddrBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents StateBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ContactBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DirBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents BackAddr As System.Windows.Forms.Button
End Class
