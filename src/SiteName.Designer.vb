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
        Me.Site2 = New System.Windows.Forms.TextBox()
        Me.Title2 = New System.Windows.Forms.TextBox()
        Me.SpTitle2 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Site2
        '
        Me.Site2.Location = New System.Drawing.Point(20, 20)
        Me.Site2.Name = "Site2"
        '
        'Title2
        '
        Me.Title2.Location = New System.Drawing.Point(20, 60)
        Me.Title2.Name = "Title2"
        '
        'SpTitle2
        '
        Me.SpTitle2.Location = New System.Drawing.Point(20, 100)
        Me.SpTitle2.Name = "SpTitle2"
        '
        'SiteName
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.Site2)
        Me.Controls.Add(Me.Title2)
        Me.Controls.Add(Me.SpTitle2)
        Me.Name = "SiteName"
        Me.Text = "SiteName"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Site2 As System.Windows.Forms.TextBox
    Friend WithEvents Title2 As System.Windows.Forms.TextBox
    Friend WithEvents SpTitle2 As System.Windows.Forms.TextBox
End Class
