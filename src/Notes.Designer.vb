<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Notes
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
        Me.NoteBox = New System.Windows.Forms.TextBox()
        Me.Save = New System.Windows.Forms.Button()
        Me.Close1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(16, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(640, 30)
        Me.Label1.Text = "Notes"
        '
        'NoteBox
        '
        Me.NoteBox.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.NoteBox.Location = New System.Drawing.Point(16, 50)
        Me.NoteBox.Name = "NoteBox"
        Me.NoteBox.Size = New System.Drawing.Size(980, 400)
        Me.NoteBox.TabIndex = 1
        Me.NoteBox.Multiline = True
        Me.NoteBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'Save
        '
        Me.Save.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Save.Location = New System.Drawing.Point(654, 470)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(160, 50)
        Me.Save.TabIndex = 2
        Me.Save.Text = "Save"
        '
        'Close1
        '
        Me.Close1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Close1.Location = New System.Drawing.Point(834, 470)
        Me.Close1.Name = "Close1"
        Me.Close1.Size = New System.Drawing.Size(160, 50)
        Me.Close1.TabIndex = 3
        Me.Close1.Text = "Close"
        '
        'Notes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NoteBox)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Close1)
        Me.Name = "Notes"
        Me.Text = "Notes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NoteBox As System.Windows.Forms.TextBox
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents Close1 As System.Windows.Forms.Button
End Class
