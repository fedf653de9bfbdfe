<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ppl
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
        Me.LB1 = New System.Windows.Forms.ListBox()
        Me.AgeBox = New System.Windows.Forms.TextBox()
        Me.HhldQty = New System.Windows.Forms.TextBox()
        Me.MF1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'LB1
        '
        Me.LB1.Location = New System.Drawing.Point(20, 20)
        Me.LB1.Name = "LB1"
        '
        'AgeBox
        '
        Me.AgeBox.Location = New System.Drawing.Point(20, 60)
        Me.AgeBox.Name = "AgeBox"
        '
        'HhldQty
        '
        Me.HhldQty.Location = New System.Drawing.Point(20, 100)
        Me.HhldQty.Name = "HhldQty"
        '
        'MF1
        '
        Me.MF1.Location = New System.Drawing.Point(20, 140)
        Me.MF1.Name = "MF1"
        '
        'Ppl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.LB1)
        Me.Controls.Add(Me.AgeBox)
        Me.Controls.Add(Me.HhldQty)
        Me.Controls.Add(Me.MF1)
        Me.Name = "Ppl"
        Me.Text = "Ppl"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LB1 As System.Windows.Forms.ListBox
    Friend WithEvents AgeBox As System.Windows.Forms.TextBox
    Friend WithEvents HhldQty As System.Windows.Forms.TextBox
    Friend WithEvents MF1 As System.Windows.Forms.TextBox
End Class
