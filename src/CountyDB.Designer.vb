<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CountyDB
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
        Me.BackAddr = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.FileBox = New System.Windows.Forms.TextBox
        Me.Browse = New System.Windows.Forms.Button
        Me.LoadBtn = New System.Windows.Forms.Button
        Me.Info = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'BackAddr
        '
        Me.BackAddr.Location = New System.Drawing.Point(12, 12)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(100, 30)
        Me.BackAddr.TabIndex = 0
        Me.BackAddr.Text = "Back"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "County address file (SQL lines, each ending in "";""):"
        '
        'FileBox
        '
        Me.FileBox.Location = New System.Drawing.Point(12, 90)
        Me.FileBox.Name = "FileBox"
        Me.FileBox.Size = New System.Drawing.Size(500, 20)
        Me.FileBox.TabIndex = 1
        '
        'Browse
        '
        Me.Browse.Location = New System.Drawing.Point(520, 86)
        Me.Browse.Name = "Browse"
        Me.Browse.Size = New System.Drawing.Size(90, 28)
        Me.Browse.TabIndex = 2
        Me.Browse.Text = "Browse..."
        '
        'LoadBtn
        '
        Me.LoadBtn.Location = New System.Drawing.Point(12, 125)
        Me.LoadBtn.Name = "LoadBtn"
        Me.LoadBtn.Size = New System.Drawing.Size(160, 30)
        Me.LoadBtn.TabIndex = 3
        Me.LoadBtn.Text = "Load County DB"
        '
        'Info
        '
        Me.Info.AutoSize = True
        Me.Info.Location = New System.Drawing.Point(12, 170)
        Me.Info.Name = "Info"
        '
        'CountyDB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.Info)
        Me.Controls.Add(Me.LoadBtn)
        Me.Controls.Add(Me.Browse)
        Me.Controls.Add(Me.FileBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BackAddr)
        Me.Name = "CountyDB"
        Me.Text = "New County DB"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FileBox As System.Windows.Forms.TextBox
    Friend WithEvents Browse As System.Windows.Forms.Button
    Friend WithEvents LoadBtn As System.Windows.Forms.Button
    Friend WithEvents Info As System.Windows.Forms.Label
End Class
