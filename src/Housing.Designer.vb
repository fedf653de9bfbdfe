<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Housing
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
        Me.AddrSub = New System.Windows.Forms.Button()
        Me.HsgPanel = New System.Windows.Forms.Panel()
        Me.Hsg1 = New System.Windows.Forms.Label()
        Me.WICPanel = New System.Windows.Forms.Panel()
        Me.WIC1 = New System.Windows.Forms.Label()
        Me.U5Panel = New System.Windows.Forms.Panel()
        Me.U51 = New System.Windows.Forms.Label()
        Me.ESGPanel = New System.Windows.Forms.Panel()
        Me.ESG1 = New System.Windows.Forms.Label()
        Me.FHHPanel = New System.Windows.Forms.Panel()
        Me.FHH1 = New System.Windows.Forms.Label()
        Me.H1 = New System.Windows.Forms.Button()
        Me.H2 = New System.Windows.Forms.Button()
        Me.HsgBox = New System.Windows.Forms.TextBox()
        Me.WICYes = New System.Windows.Forms.Button()
        Me.WICNo = New System.Windows.Forms.Button()
        Me.WICBox = New System.Windows.Forms.TextBox()
        Me.Under5box = New System.Windows.Forms.TextBox()
        Me.ES1 = New System.Windows.Forms.Button()
        Me.ES2 = New System.Windows.Forms.Button()
        Me.ES3 = New System.Windows.Forms.Button()
        Me.ES4 = New System.Windows.Forms.Button()
        Me.ESGBox = New System.Windows.Forms.TextBox()
        Me.FHYes = New System.Windows.Forms.Button()
        Me.FHNo = New System.Windows.Forms.Button()
        Me.FHHBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'BackAddr
        '
        Me.BackAddr.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BackAddr.Location = New System.Drawing.Point(16, 11)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(132, 36)
        Me.BackAddr.TabIndex = 0
        Me.BackAddr.Text = "Back"
        '
        'AddrSub
        '
        Me.AddrSub.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold)
        Me.AddrSub.Location = New System.Drawing.Point(654, 470)
        Me.AddrSub.Name = "AddrSub"
        Me.AddrSub.Size = New System.Drawing.Size(340, 60)
        Me.AddrSub.TabIndex = 1
        Me.AddrSub.Text = "Next"
        '
        'HsgPanel
        '
        Me.HsgPanel.Controls.Add(Me.Hsg1)
        Me.HsgPanel.Controls.Add(Me.H1)
        Me.HsgPanel.Controls.Add(Me.H2)
        Me.HsgPanel.Controls.Add(Me.HsgBox)
        Me.HsgPanel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.HsgPanel.Location = New System.Drawing.Point(16, 50)
        Me.HsgPanel.Name = "HsgPanel"
        Me.HsgPanel.Size = New System.Drawing.Size(980, 88)
        '
        'Hsg1
        '
        Me.Hsg1.Location = New System.Drawing.Point(0, 0)
        Me.Hsg1.Name = "Hsg1"
        Me.Hsg1.Size = New System.Drawing.Size(980, 30)
        '
        'WICPanel
        '
        Me.WICPanel.Controls.Add(Me.WIC1)
        Me.WICPanel.Controls.Add(Me.WICYes)
        Me.WICPanel.Controls.Add(Me.WICNo)
        Me.WICPanel.Controls.Add(Me.WICBox)
        Me.WICPanel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.WICPanel.Location = New System.Drawing.Point(16, 140)
        Me.WICPanel.Name = "WICPanel"
        Me.WICPanel.Size = New System.Drawing.Size(980, 88)
        '
        'WIC1
        '
        Me.WIC1.Location = New System.Drawing.Point(0, 0)
        Me.WIC1.Name = "WIC1"
        Me.WIC1.Size = New System.Drawing.Size(980, 30)
        '
        'U5Panel
        '
        Me.U5Panel.Controls.Add(Me.U51)
        Me.U5Panel.Controls.Add(Me.Under5box)
        Me.U5Panel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.U5Panel.Location = New System.Drawing.Point(16, 230)
        Me.U5Panel.Name = "U5Panel"
        Me.U5Panel.Size = New System.Drawing.Size(980, 88)
        '
        'U51
        '
        Me.U51.Location = New System.Drawing.Point(0, 0)
        Me.U51.Name = "U51"
        Me.U51.Size = New System.Drawing.Size(980, 30)
        '
        'ESGPanel
        '
        Me.ESGPanel.Controls.Add(Me.ESG1)
        Me.ESGPanel.Controls.Add(Me.ES1)
        Me.ESGPanel.Controls.Add(Me.ES2)
        Me.ESGPanel.Controls.Add(Me.ES3)
        Me.ESGPanel.Controls.Add(Me.ES4)
        Me.ESGPanel.Controls.Add(Me.ESGBox)
        Me.ESGPanel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.ESGPanel.Location = New System.Drawing.Point(16, 320)
        Me.ESGPanel.Name = "ESGPanel"
        Me.ESGPanel.Size = New System.Drawing.Size(980, 88)
        '
        'ESG1
        '
        Me.ESG1.Location = New System.Drawing.Point(0, 0)
        Me.ESG1.Name = "ESG1"
        Me.ESG1.Size = New System.Drawing.Size(980, 30)
        '
        'FHHPanel
        '
        Me.FHHPanel.Controls.Add(Me.FHH1)
        Me.FHHPanel.Controls.Add(Me.FHYes)
        Me.FHHPanel.Controls.Add(Me.FHNo)
        Me.FHHPanel.Controls.Add(Me.FHHBox)
        Me.FHHPanel.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.FHHPanel.Location = New System.Drawing.Point(16, 410)
        Me.FHHPanel.Name = "FHHPanel"
        Me.FHHPanel.Size = New System.Drawing.Size(630, 88)
        '
        'FHH1
        '
        Me.FHH1.Location = New System.Drawing.Point(0, 0)
        Me.FHH1.Name = "FHH1"
        Me.FHH1.Size = New System.Drawing.Size(630, 30)
        '
        'H1
        '
        Me.H1.Location = New System.Drawing.Point(0, 32)
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(150, 54)
        Me.H1.TabIndex = 12
        '
        'H2
        '
        Me.H2.Location = New System.Drawing.Point(160, 32)
        Me.H2.Name = "H2"
        Me.H2.Size = New System.Drawing.Size(150, 54)
        Me.H2.TabIndex = 13
        '
        'HsgBox
        '
        Me.HsgBox.Location = New System.Drawing.Point(330, 40)
        Me.HsgBox.Name = "HsgBox"
        Me.HsgBox.Size = New System.Drawing.Size(300, 40)
        Me.HsgBox.TabIndex = 14
        Me.HsgBox.ReadOnly = True
        '
        'WICYes
        '
        Me.WICYes.Location = New System.Drawing.Point(0, 32)
        Me.WICYes.Name = "WICYes"
        Me.WICYes.Size = New System.Drawing.Size(150, 54)
        Me.WICYes.TabIndex = 15
        '
        'WICNo
        '
        Me.WICNo.Location = New System.Drawing.Point(160, 32)
        Me.WICNo.Name = "WICNo"
        Me.WICNo.Size = New System.Drawing.Size(150, 54)
        Me.WICNo.TabIndex = 16
        Me.WICNo.Text = "No"
        '
        'WICBox
        '
        Me.WICBox.Location = New System.Drawing.Point(330, 40)
        Me.WICBox.Name = "WICBox"
        Me.WICBox.Size = New System.Drawing.Size(300, 40)
        Me.WICBox.TabIndex = 17
        Me.WICBox.ReadOnly = True
        '
        'Under5box
        '
        Me.Under5box.Location = New System.Drawing.Point(0, 40)
        Me.Under5box.Name = "Under5box"
        Me.Under5box.Size = New System.Drawing.Size(150, 40)
        Me.Under5box.TabIndex = 18
        '
        'ES1
        '
        Me.ES1.Location = New System.Drawing.Point(0, 32)
        Me.ES1.Name = "ES1"
        Me.ES1.Size = New System.Drawing.Size(190, 54)
        Me.ES1.TabIndex = 19
        '
        'ES2
        '
        Me.ES2.Location = New System.Drawing.Point(195, 32)
        Me.ES2.Name = "ES2"
        Me.ES2.Size = New System.Drawing.Size(190, 54)
        Me.ES2.TabIndex = 20
        '
        'ES3
        '
        Me.ES3.Location = New System.Drawing.Point(390, 32)
        Me.ES3.Name = "ES3"
        Me.ES3.Size = New System.Drawing.Size(190, 54)
        Me.ES3.TabIndex = 21
        '
        'ES4
        '
        Me.ES4.Location = New System.Drawing.Point(585, 32)
        Me.ES4.Name = "ES4"
        Me.ES4.Size = New System.Drawing.Size(120, 54)
        Me.ES4.TabIndex = 22
        '
        'ESGBox
        '
        Me.ESGBox.Location = New System.Drawing.Point(715, 40)
        Me.ESGBox.Name = "ESGBox"
        Me.ESGBox.Size = New System.Drawing.Size(260, 40)
        Me.ESGBox.TabIndex = 23
        Me.ESGBox.ReadOnly = True
        '
        'FHYes
        '
        Me.FHYes.Location = New System.Drawing.Point(0, 32)
        Me.FHYes.Name = "FHYes"
        Me.FHYes.Size = New System.Drawing.Size(150, 54)
        Me.FHYes.TabIndex = 24
        '
        'FHNo
        '
        Me.FHNo.Location = New System.Drawing.Point(160, 32)
        Me.FHNo.Name = "FHNo"
        Me.FHNo.Size = New System.Drawing.Size(150, 54)
        Me.FHNo.TabIndex = 25
        Me.FHNo.Text = "No"
        '
        'FHHBox
        '
        Me.FHHBox.Location = New System.Drawing.Point(330, 40)
        Me.FHHBox.Name = "FHHBox"
        Me.FHHBox.Size = New System.Drawing.Size(290, 40)
        Me.FHHBox.TabIndex = 26
        Me.FHHBox.ReadOnly = True
        '
        'Housing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.AddrSub)
        Me.Controls.Add(Me.HsgPanel)
        Me.Controls.Add(Me.WICPanel)
        Me.Controls.Add(Me.U5Panel)
        Me.Controls.Add(Me.ESGPanel)
        Me.Controls.Add(Me.FHHPanel)
        Me.Name = "Housing"
        Me.Text = "Housing"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents AddrSub As System.Windows.Forms.Button
    Friend WithEvents HsgPanel As System.Windows.Forms.Panel
    Friend WithEvents Hsg1 As System.Windows.Forms.Label
    Friend WithEvents WICPanel As System.Windows.Forms.Panel
    Friend WithEvents WIC1 As System.Windows.Forms.Label
    Friend WithEvents U5Panel As System.Windows.Forms.Panel
    Friend WithEvents U51 As System.Windows.Forms.Label
    Friend WithEvents ESGPanel As System.Windows.Forms.Panel
    Friend WithEvents ESG1 As System.Windows.Forms.Label
    Friend WithEvents FHHPanel As System.Windows.Forms.Panel
    Friend WithEvents FHH1 As System.Windows.Forms.Label
    Friend WithEvents H1 As System.Windows.Forms.Button
    Friend WithEvents H2 As System.Windows.Forms.Button
    Friend WithEvents HsgBox As System.Windows.Forms.TextBox
    Friend WithEvents WICYes As System.Windows.Forms.Button
    Friend WithEvents WICNo As System.Windows.Forms.Button
    Friend WithEvents WICBox As System.Windows.Forms.TextBox
    Friend WithEvents Under5box As System.Windows.Forms.TextBox
    Friend WithEvents ES1 As System.Windows.Forms.Button
    Friend WithEvents ES2 As System.Windows.Forms.Button
    Friend WithEvents ES3 As System.Windows.Forms.Button
    Friend WithEvents ES4 As System.Windows.Forms.Button
    Friend WithEvents ESGBox As System.Windows.Forms.TextBox
    Friend WithEvents FHYes As System.Windows.Forms.Button
    Friend WithEvents FHNo As System.Windows.Forms.Button
    Friend WithEvents FHHBox As System.Windows.Forms.TextBox
End Class
