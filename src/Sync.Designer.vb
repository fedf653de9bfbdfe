<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sync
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.SyncDb1 = New System.Windows.Forms.TextBox
        Me.Sync1 = New System.Windows.Forms.Button
        Me.DirectorySearcher1 = New System.DirectoryServices.DirectorySearcher
        Me.PB1 = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(62, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(303, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Database to Synchronize with:"
        '
        'SyncDb1
        '
        Me.SyncDb1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncDb1.Location = New System.Drawing.Point(398, 52)
        Me.SyncDb1.Name = "SyncDb1"
        Me.SyncDb1.Size = New System.Drawing.Size(324, 32)
        Me.SyncDb1.TabIndex = 1
        '
        'Sync1
        '
        Me.Sync1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sync1.Location = New System.Drawing.Point(193, 138)
        Me.Sync1.Name = "Sync1"
        Me.Sync1.Size = New System.Drawing.Size(354, 38)
        Me.Sync1.TabIndex = 2
        Me.Sync1.Text = "Synchronize"
        Me.Sync1.UseVisualStyleBackColor = True
        '
        'DirectorySearcher1
        '
        Me.DirectorySearcher1.ClientTimeout = System.TimeSpan.Parse("-00:00:01")
        Me.DirectorySearcher1.ServerPageTimeLimit = System.TimeSpan.Parse("-00:00:01")
        Me.DirectorySearcher1.ServerTimeLimit = System.TimeSpan.Parse("-00:00:01")
        '
        'PB1
        '
        Me.PB1.Location = New System.Drawing.Point(193, 332)
        Me.PB1.Maximum = 1000
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(460, 23)
        Me.PB1.TabIndex = 3
        '
        'Sync
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.Sync1)
        Me.Controls.Add(Me.SyncDb1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Sync"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sync"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SyncDb1 As System.Windows.Forms.TextBox
    Friend WithEvents Sync1 As System.Windows.Forms.Button
    Friend WithEvents DirectorySearcher1 As System.DirectoryServices.DirectorySearcher
    Friend WithEvents PB1 As System.Windows.Forms.ProgressBar
End Class
