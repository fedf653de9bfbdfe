<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SiteName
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
        Me.Site2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Title2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SpTitle2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NewBtn = New System.Windows.Forms.Button()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.BackAddr = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 28)
        Me.Label1.Text = "Site Name:"
        '
        'Site2
        '
        Me.Site2.Location = New System.Drawing.Point(250, 77)
        Me.Site2.Name = "Site2"
        Me.Site2.Size = New System.Drawing.Size(400, 26)
        Me.Site2.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 28)
        Me.Label2.Text = "Title (English):"
        '
        'Title2
        '
        Me.Title2.Location = New System.Drawing.Point(250, 127)
        Me.Title2.Name = "Title2"
        Me.Title2.Size = New System.Drawing.Size(400, 26)
        Me.Title2.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 180)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 28)
        Me.Label3.Text = "Title (Spanish):"
        '
        'SpTitle2
        '
        Me.SpTitle2.Location = New System.Drawing.Point(250, 177)
        Me.SpTitle2.Name = "SpTitle2"
        Me.SpTitle2.Size = New System.Drawing.Size(400, 26)
        Me.SpTitle2.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(40, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(800, 50)
        Me.Label4.Text = "Change the boxes and Save to rename the chosen Data Collection Site.  Click New Site to add a site."
        '
        'NewBtn
        '
        Me.NewBtn.Location = New System.Drawing.Point(250, 230)
        Me.NewBtn.Name = "NewBtn"
        Me.NewBtn.Size = New System.Drawing.Size(130, 36)
        Me.NewBtn.TabIndex = 3
        Me.NewBtn.Text = "New Site"
        '
        'SaveBtn
        '
        Me.SaveBtn.Location = New System.Drawing.Point(390, 230)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(130, 36)
        Me.SaveBtn.TabIndex = 4
        Me.SaveBtn.Text = "Save"
        '
        'BackAddr
        '
        Me.BackAddr.Location = New System.Drawing.Point(530, 230)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(120, 36)
        Me.BackAddr.TabIndex = 5
        Me.BackAddr.Text = "Back"
        '
        'SiteName
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Site2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Title2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.SpTitle2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NewBtn)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.BackAddr)
        Me.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Name = "SiteName"
        Me.Text = "Data Collection Site"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Site2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Title2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SpTitle2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NewBtn As System.Windows.Forms.Button
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents BackAddr As System.Windows.Forms.Button
End Class
