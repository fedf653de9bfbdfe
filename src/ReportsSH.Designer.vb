<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportsSH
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
        Me.MonthPick = New System.Windows.Forms.DateTimePicker
        Me.RunBtn = New System.Windows.Forms.Button
        Me.RepBox = New System.Windows.Forms.TextBox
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
        Me.Label1.Location = New System.Drawing.Point(130, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Month:"
        '
        'MonthPick
        '
        Me.MonthPick.CustomFormat = "MMMM yyyy"
        Me.MonthPick.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.MonthPick.Location = New System.Drawing.Point(180, 16)
        Me.MonthPick.Name = "MonthPick"
        Me.MonthPick.ShowUpDown = True
        Me.MonthPick.Size = New System.Drawing.Size(160, 20)
        Me.MonthPick.TabIndex = 1
        '
        'RunBtn
        '
        Me.RunBtn.Location = New System.Drawing.Point(360, 12)
        Me.RunBtn.Name = "RunBtn"
        Me.RunBtn.Size = New System.Drawing.Size(120, 30)
        Me.RunBtn.TabIndex = 2
        Me.RunBtn.Text = "Run Report"
        '
        'RepBox
        '
        Me.RepBox.Anchor = CType(15, System.Windows.Forms.AnchorStyles)
        Me.RepBox.Location = New System.Drawing.Point(12, 56)
        Me.RepBox.Multiline = True
        Me.RepBox.Name = "RepBox"
        Me.RepBox.ReadOnly = True
        Me.RepBox.Size = New System.Drawing.Size(984, 474)
        Me.RepBox.TabIndex = 3
        '
        'ReportsSH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.RepBox)
        Me.Controls.Add(Me.RunBtn)
        Me.Controls.Add(Me.MonthPick)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BackAddr)
        Me.Name = "ReportsSH"
        Me.Text = "Second Harvest Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MonthPick As System.Windows.Forms.DateTimePicker
    Friend WithEvents RunBtn As System.Windows.Forms.Button
    Friend WithEvents RepBox As System.Windows.Forms.TextBox
End Class
