<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Addr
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
        Me.AptNum = New System.Windows.Forms.TextBox()
        Me.street = New System.Windows.Forms.TextBox()
        Me.CityBox = New System.Windows.Forms.TextBox()
        Me.OverrideBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'AptNum
        '
        Me.AptNum.Location = New System.Drawing.Point(20, 20)
        Me.AptNum.Name = "AptNum"
        '
        'street
        '
        Me.street.Location = New System.Drawing.Point(20, 60)
        Me.street.Name = "street"
        '
        'CityBox
        '
        Me.CityBox.Location = New System.Drawing.Point(20, 100)
        Me.CityBox.Name = "CityBox"
        '
        'OverrideBox
        '
        Me.OverrideBox.Location = New System.Drawing.Point(20, 140)
        Me.OverrideBox.Name = "OverrideBox"
        '
        'Addr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.AptNum)
        Me.Controls.Add(Me.street)
        Me.Controls.Add(Me.CityBox)
        Me.Controls.Add(Me.OverrideBox)
        Me.Name = "Addr"
        Me.Text = "Addr"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AptNum As System.Windows.Forms.TextBox
    Friend WithEvents street As System.Windows.Forms.TextBox
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents OverrideBox As System.Windows.Forms.TextBox
End Class
