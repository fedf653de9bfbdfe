<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchForm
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
        Me.BackAddr = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Name1 = New System.Windows.Forms.TextBox()
        Me.Find = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ResultList = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'BackAddr
        '
        Me.BackAddr.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BackAddr.Location = New System.Drawing.Point(16, 11)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(132, 36)
        Me.BackAddr.TabIndex = 0
        Me.BackAddr.Text = "Back"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(16, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(640, 30)
        Me.Label1.Text = "Type all or part of the client's name:"
        '
        'Name1
        '
        Me.Name1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Name1.Location = New System.Drawing.Point(16, 100)
        Me.Name1.Name = "Name1"
        Me.Name1.Size = New System.Drawing.Size(500, 40)
        Me.Name1.TabIndex = 2
        '
        'Find
        '
        Me.Find.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Find.Location = New System.Drawing.Point(530, 100)
        Me.Find.Name = "Find"
        Me.Find.Size = New System.Drawing.Size(132, 40)
        Me.Find.TabIndex = 3
        Me.Find.Text = "Find"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(16, 150)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(640, 30)
        Me.Label3.Visible = False
        Me.Label3.Text = "No client with that name was found."
        '
        'ResultList
        '
        Me.ResultList.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.ResultList.Location = New System.Drawing.Point(16, 190)
        Me.ResultList.Name = "ResultList"
        Me.ResultList.Size = New System.Drawing.Size(980, 300)
        Me.ResultList.TabIndex = 5
        '
        'SearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Name1)
        Me.Controls.Add(Me.Find)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ResultList)
        Me.Name = "SearchForm"
        Me.Text = "Search"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Name1 As System.Windows.Forms.TextBox
    Friend WithEvents Find As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ResultList As System.Windows.Forms.ListBox
End Class
