<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Done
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
        Me.Q1 = New System.Windows.Forms.Label()
        Me.ChooseBox = New System.Windows.Forms.ComboBox()
        Me.AddrSub = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Q1
        '
        Me.Q1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Q1.Location = New System.Drawing.Point(16, 60)
        Me.Q1.Name = "Q1"
        Me.Q1.Size = New System.Drawing.Size(980, 40)
        '
        'ChooseBox
        '
        Me.ChooseBox.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.ChooseBox.Location = New System.Drawing.Point(16, 120)
        Me.ChooseBox.Name = "ChooseBox"
        Me.ChooseBox.Size = New System.Drawing.Size(640, 30)
        Me.ChooseBox.TabIndex = 1
        Me.ChooseBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'AddrSub
        '
        Me.AddrSub.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold)
        Me.AddrSub.Location = New System.Drawing.Point(654, 470)
        Me.AddrSub.Name = "AddrSub"
        Me.AddrSub.Size = New System.Drawing.Size(340, 60)
        Me.AddrSub.TabIndex = 2
        Me.AddrSub.Text = "Next"
        '
        'Done
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.Q1)
        Me.Controls.Add(Me.ChooseBox)
        Me.Controls.Add(Me.AddrSub)
        Me.Name = "Done"
        Me.Text = "Done"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Q1 As System.Windows.Forms.Label
    Friend WithEvents ChooseBox As System.Windows.Forms.ComboBox
    Friend WithEvents AddrSub As System.Windows.Forms.Button
End Class
