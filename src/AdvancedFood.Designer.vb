<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdvancedFood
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
        Me.CommCB = New System.Windows.Forms.CheckBox
        Me.RBCB = New System.Windows.Forms.CheckBox
        Me.BackAddr = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'CommCB
        '
        Me.CommCB.AutoSize = True
        Me.CommCB.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommCB.Location = New System.Drawing.Point(41, 169)
        Me.CommCB.Name = "CommCB"
        Me.CommCB.Size = New System.Drawing.Size(206, 26)
        Me.CommCB.TabIndex = 0
        Me.CommCB.Text = "Enable Commodities"
        Me.CommCB.UseVisualStyleBackColor = True
        '
        'RBCB
        '
        Me.RBCB.AutoSize = True
        Me.RBCB.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBCB.Location = New System.Drawing.Point(41, 228)
        Me.RBCB.Name = "RBCB"
        Me.RBCB.Size = New System.Drawing.Size(256, 26)
        Me.RBCB.TabIndex = 1
        Me.RBCB.Text = "Enable Rice/Beans Choice"
        Me.RBCB.UseVisualStyleBackColor = True
        '
        'BackAddr
        '
        Me.BackAddr.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.BackAddr.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.BackAddr.FlatAppearance.BorderSize = 2
        Me.BackAddr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackAddr.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackAddr.Location = New System.Drawing.Point(41, 26)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(178, 36)
        Me.BackAddr.TabIndex = 142
        Me.BackAddr.Text = "Back to Config"
        Me.BackAddr.UseVisualStyleBackColor = False
        '
        'AdvancedFood
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.RBCB)
        Me.Controls.Add(Me.CommCB)
        Me.Name = "AdvancedFood"
        Me.Text = "Advanced Food Setup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CommCB As System.Windows.Forms.CheckBox
    Friend WithEvents RBCB As System.Windows.Forms.CheckBox
    Friend WithEvents BackAddr As System.Windows.Forms.Button
End Class
