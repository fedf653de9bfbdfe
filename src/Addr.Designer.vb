<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Addr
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
        Me.Addr1 = New System.Windows.Forms.Label()
        Me.House1 = New System.Windows.Forms.Label()
        Me.HouseBox = New System.Windows.Forms.TextBox()
        Me.Street1 = New System.Windows.Forms.Label()
        Me.street = New System.Windows.Forms.ComboBox()
        Me.Apt1 = New System.Windows.Forms.Label()
        Me.AptNum = New System.Windows.Forms.TextBox()
        Me.City1 = New System.Windows.Forms.Label()
        Me.CityBox = New System.Windows.Forms.TextBox()
        Me.Zip1 = New System.Windows.Forms.Label()
        Me.ZipLbl = New System.Windows.Forms.Label()
        Me.Over1 = New System.Windows.Forms.Label()
        Me.OverrideBox = New System.Windows.Forms.TextBox()
        Me.AddrSub = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BackAddr
        '
        Me.BackAddr.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.BackAddr.Location = New System.Drawing.Point(16, 11)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(160, 40)
        Me.BackAddr.TabIndex = 6
        Me.BackAddr.Text = "Back"
        '
        'Addr1
        '
        Me.Addr1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Addr1.AutoSize = True
        Me.Addr1.Location = New System.Drawing.Point(16, 70)
        Me.Addr1.Name = "Addr1"
        Me.Addr1.Text = "What is your address?"
        '
        'House1
        '
        Me.House1.Location = New System.Drawing.Point(20, 130)
        Me.House1.Name = "House1"
        Me.House1.Size = New System.Drawing.Size(200, 30)
        Me.House1.Text = "House Number"
        '
        'HouseBox
        '
        Me.HouseBox.Location = New System.Drawing.Point(230, 127)
        Me.HouseBox.Name = "HouseBox"
        Me.HouseBox.Size = New System.Drawing.Size(150, 32)
        Me.HouseBox.TabIndex = 0
        '
        'Street1
        '
        Me.Street1.Location = New System.Drawing.Point(400, 130)
        Me.Street1.Name = "Street1"
        Me.Street1.Size = New System.Drawing.Size(120, 30)
        Me.Street1.Text = "Street"
        '
        'street
        '
        Me.street.Location = New System.Drawing.Point(530, 127)
        Me.street.Name = "street"
        Me.street.Size = New System.Drawing.Size(400, 32)
        Me.street.TabIndex = 1
        '
        'Apt1
        '
        Me.Apt1.Location = New System.Drawing.Point(20, 180)
        Me.Apt1.Name = "Apt1"
        Me.Apt1.Size = New System.Drawing.Size(200, 30)
        Me.Apt1.Text = "Apt"
        '
        'AptNum
        '
        Me.AptNum.Location = New System.Drawing.Point(230, 177)
        Me.AptNum.Name = "AptNum"
        Me.AptNum.Size = New System.Drawing.Size(150, 32)
        Me.AptNum.TabIndex = 2
        '
        'City1
        '
        Me.City1.Location = New System.Drawing.Point(20, 230)
        Me.City1.Name = "City1"
        Me.City1.Size = New System.Drawing.Size(200, 30)
        Me.City1.Text = "City"
        '
        'CityBox
        '
        Me.CityBox.Location = New System.Drawing.Point(230, 227)
        Me.CityBox.Name = "CityBox"
        Me.CityBox.Size = New System.Drawing.Size(300, 32)
        Me.CityBox.TabIndex = 3
        '
        'Zip1
        '
        Me.Zip1.Location = New System.Drawing.Point(560, 230)
        Me.Zip1.Name = "Zip1"
        Me.Zip1.Size = New System.Drawing.Size(200, 30)
        Me.Zip1.Text = "Zip"
        '
        'ZipLbl
        '
        Me.ZipLbl.Location = New System.Drawing.Point(770, 230)
        Me.ZipLbl.Name = "ZipLbl"
        Me.ZipLbl.Size = New System.Drawing.Size(150, 30)
        '
        'Over1
        '
        Me.Over1.Location = New System.Drawing.Point(20, 290)
        Me.Over1.Name = "Over1"
        Me.Over1.Size = New System.Drawing.Size(800, 30)
        Me.Over1.Text = "Zip code (only if your street is not in the list)"
        '
        'OverrideBox
        '
        Me.OverrideBox.Location = New System.Drawing.Point(230, 327)
        Me.OverrideBox.Name = "OverrideBox"
        Me.OverrideBox.Size = New System.Drawing.Size(150, 32)
        Me.OverrideBox.TabIndex = 4
        '
        'AddrSub
        '
        Me.AddrSub.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.AddrSub.Location = New System.Drawing.Point(20, 400)
        Me.AddrSub.Name = "AddrSub"
        Me.AddrSub.Size = New System.Drawing.Size(160, 40)
        Me.AddrSub.TabIndex = 5
        Me.AddrSub.Text = "Next"
        '
        'Addr
        '
        Me.AcceptButton = Me.AddrSub
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.Addr1)
        Me.Controls.Add(Me.House1)
        Me.Controls.Add(Me.HouseBox)
        Me.Controls.Add(Me.Street1)
        Me.Controls.Add(Me.street)
        Me.Controls.Add(Me.Apt1)
        Me.Controls.Add(Me.AptNum)
        Me.Controls.Add(Me.City1)
        Me.Controls.Add(Me.CityBox)
        Me.Controls.Add(Me.Zip1)
        Me.Controls.Add(Me.ZipLbl)
        Me.Controls.Add(Me.Over1)
        Me.Controls.Add(Me.OverrideBox)
        Me.Controls.Add(Me.AddrSub)
        Me.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.Name = "Addr"
        Me.Text = "Address"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents Addr1 As System.Windows.Forms.Label
    Friend WithEvents House1 As System.Windows.Forms.Label
    Friend WithEvents HouseBox As System.Windows.Forms.TextBox
    Friend WithEvents Street1 As System.Windows.Forms.Label
    Friend WithEvents street As System.Windows.Forms.ComboBox
    Friend WithEvents Apt1 As System.Windows.Forms.Label
    Friend WithEvents AptNum As System.Windows.Forms.TextBox
    Friend WithEvents City1 As System.Windows.Forms.Label
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents Zip1 As System.Windows.Forms.Label
    Friend WithEvents ZipLbl As System.Windows.Forms.Label
    Friend WithEvents Over1 As System.Windows.Forms.Label
    Friend WithEvents OverrideBox As System.Windows.Forms.TextBox
    Friend WithEvents AddrSub As System.Windows.Forms.Button
End Class
