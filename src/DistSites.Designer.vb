<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DistSites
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
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Hnum = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StreetBox = New System.Windows.Forms.TextBox()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.RemoveBtn = New System.Windows.Forms.Button()
        Me.BackAddr = New System.Windows.Forms.Button()
        Me.SiteList = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 28)
        Me.Label1.Text = "Site Name:"
        '
        'NameBox
        '
        Me.NameBox.Location = New System.Drawing.Point(250, 17)
        Me.NameBox.Name = "NameBox"
        Me.NameBox.Size = New System.Drawing.Size(300, 26)
        Me.NameBox.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 28)
        Me.Label2.Text = "House Number:"
        '
        'Hnum
        '
        Me.Hnum.Location = New System.Drawing.Point(250, 57)
        Me.Hnum.Name = "Hnum"
        Me.Hnum.Size = New System.Drawing.Size(120, 26)
        Me.Hnum.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 28)
        Me.Label3.Text = "Street:"
        '
        'StreetBox
        '
        Me.StreetBox.Location = New System.Drawing.Point(250, 97)
        Me.StreetBox.Name = "StreetBox"
        Me.StreetBox.Size = New System.Drawing.Size(300, 26)
        Me.StreetBox.TabIndex = 2
        '
        'AddBtn
        '
        Me.AddBtn.Location = New System.Drawing.Point(40, 140)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(160, 36)
        Me.AddBtn.TabIndex = 3
        Me.AddBtn.Text = "Add Site"
        '
        'RemoveBtn
        '
        Me.RemoveBtn.Location = New System.Drawing.Point(210, 140)
        Me.RemoveBtn.Name = "RemoveBtn"
        Me.RemoveBtn.Size = New System.Drawing.Size(160, 36)
        Me.RemoveBtn.TabIndex = 4
        Me.RemoveBtn.Text = "Remove Site"
        '
        'BackAddr
        '
        Me.BackAddr.Location = New System.Drawing.Point(380, 140)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(160, 36)
        Me.BackAddr.TabIndex = 5
        Me.BackAddr.Text = "Back"
        '
        'SiteList
        '
        Me.SiteList.Location = New System.Drawing.Point(600, 17)
        Me.SiteList.Name = "SiteList"
        Me.SiteList.Size = New System.Drawing.Size(380, 400)
        Me.SiteList.TabIndex = 6
        '
        'DistSites
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NameBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Hnum)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.StreetBox)
        Me.Controls.Add(Me.AddBtn)
        Me.Controls.Add(Me.RemoveBtn)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.SiteList)
        Me.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Name = "DistSites"
        Me.Text = "Distribution Sites"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Hnum As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StreetBox As System.Windows.Forms.TextBox
    Friend WithEvents AddBtn As System.Windows.Forms.Button
    Friend WithEvents RemoveBtn As System.Windows.Forms.Button
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents SiteList As System.Windows.Forms.ListBox
End Class
