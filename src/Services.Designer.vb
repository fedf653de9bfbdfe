<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Services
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
        Me.SvcBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UnitsBox = New System.Windows.Forms.TextBox()
        Me.AddBtn = New System.Windows.Forms.Button()
        Me.ChangeBtn = New System.Windows.Forms.Button()
        Me.RemoveBtn = New System.Windows.Forms.Button()
        Me.SvcList = New System.Windows.Forms.ListBox()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.BackAddr = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 28)
        Me.Label1.Text = "Service:"
        '
        'SvcBox
        '
        Me.SvcBox.Location = New System.Drawing.Point(250, 17)
        Me.SvcBox.Name = "SvcBox"
        Me.SvcBox.Size = New System.Drawing.Size(300, 26)
        Me.SvcBox.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(40, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 28)
        Me.Label2.Text = "Default Units:"
        '
        'UnitsBox
        '
        Me.UnitsBox.Location = New System.Drawing.Point(250, 57)
        Me.UnitsBox.Name = "UnitsBox"
        Me.UnitsBox.Size = New System.Drawing.Size(120, 26)
        Me.UnitsBox.TabIndex = 1
        '
        'AddBtn
        '
        Me.AddBtn.Location = New System.Drawing.Point(40, 100)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(160, 36)
        Me.AddBtn.TabIndex = 2
        Me.AddBtn.Text = "Add Service"
        '
        'ChangeBtn
        '
        Me.ChangeBtn.Location = New System.Drawing.Point(210, 100)
        Me.ChangeBtn.Name = "ChangeBtn"
        Me.ChangeBtn.Size = New System.Drawing.Size(160, 36)
        Me.ChangeBtn.TabIndex = 3
        Me.ChangeBtn.Text = "Change Service"
        '
        'RemoveBtn
        '
        Me.RemoveBtn.Location = New System.Drawing.Point(380, 100)
        Me.RemoveBtn.Name = "RemoveBtn"
        Me.RemoveBtn.Size = New System.Drawing.Size(170, 36)
        Me.RemoveBtn.TabIndex = 4
        Me.RemoveBtn.Text = "Remove Service"
        '
        'SvcList
        '
        Me.SvcList.Location = New System.Drawing.Point(600, 17)
        Me.SvcList.Name = "SvcList"
        Me.SvcList.Size = New System.Drawing.Size(300, 400)
        Me.SvcList.TabIndex = 5
        '
        'SaveBtn
        '
        Me.SaveBtn.Location = New System.Drawing.Point(40, 160)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(160, 36)
        Me.SaveBtn.TabIndex = 6
        Me.SaveBtn.Text = "Save"
        '
        'BackAddr
        '
        Me.BackAddr.Location = New System.Drawing.Point(210, 160)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(160, 36)
        Me.BackAddr.TabIndex = 7
        Me.BackAddr.Text = "Back"
        '
        'Services
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SvcBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.UnitsBox)
        Me.Controls.Add(Me.AddBtn)
        Me.Controls.Add(Me.ChangeBtn)
        Me.Controls.Add(Me.RemoveBtn)
        Me.Controls.Add(Me.SvcList)
        Me.Controls.Add(Me.SaveBtn)
        Me.Controls.Add(Me.BackAddr)
        Me.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Name = "Services"
        Me.Text = "Services"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SvcBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents UnitsBox As System.Windows.Forms.TextBox
    Friend WithEvents AddBtn As System.Windows.Forms.Button
    Friend WithEvents ChangeBtn As System.Windows.Forms.Button
    Friend WithEvents RemoveBtn As System.Windows.Forms.Button
    Friend WithEvents SvcList As System.Windows.Forms.ListBox
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents BackAddr As System.Windows.Forms.Button
End Class
