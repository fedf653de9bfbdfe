Imports System.Data.SQLite.SQLiteConnection
Imports System.Data.SQLite

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.QuestionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AgesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IncomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PantryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ServicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FoodPantryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChoicePantryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClothingChoicePantryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DistributionSitesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AgencyProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SecondHarvestReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SoftwareUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewCountyDBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActivateSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.V20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SynchronizeDBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ConfigMenu, Me.ReportsMenu, Me.ToolsMenu, Me.HelpMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(35, 20)
        Me.FileMenu.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ConfigMenu
        '
        Me.ConfigMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuestionsToolStripMenuItem, Me.AgesToolStripMenuItem, Me.IncomeToolStripMenuItem, Me.PantryToolStripMenuItem, Me.ServicesToolStripMenuItem, Me.FoodPantryToolStripMenuItem, Me.ChoicePantryToolStripMenuItem, Me.ClothingChoicePantryToolStripMenuItem, Me.DistributionSitesToolStripMenuItem, Me.AgencyProfileToolStripMenuItem})
        Me.ConfigMenu.Name = "ConfigMenu"
        Me.ConfigMenu.Size = New System.Drawing.Size(66, 20)
        Me.ConfigMenu.Text = "Configure"
        '
        'QuestionsToolStripMenuItem
        '
        Me.QuestionsToolStripMenuItem.Name = "QuestionsToolStripMenuItem"
        Me.QuestionsToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.QuestionsToolStripMenuItem.Text = "Questions"
        '
        'AgesToolStripMenuItem
        '
        Me.AgesToolStripMenuItem.Name = "AgesToolStripMenuItem"
        Me.AgesToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.AgesToolStripMenuItem.Text = "Ages"
        '
        'IncomeToolStripMenuItem
        '
        Me.IncomeToolStripMenuItem.Name = "IncomeToolStripMenuItem"
        Me.IncomeToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.IncomeToolStripMenuItem.Text = "Income"
        '
        'PantryToolStripMenuItem
        '
        Me.PantryToolStripMenuItem.Name = "PantryToolStripMenuItem"
        Me.PantryToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.PantryToolStripMenuItem.Text = "Pantry"
        '
        'ServicesToolStripMenuItem
        '
        Me.ServicesToolStripMenuItem.Name = "ServicesToolStripMenuItem"
        Me.ServicesToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ServicesToolStripMenuItem.Text = "Services"
        '
        'FoodPantryToolStripMenuItem
        '
        Me.FoodPantryToolStripMenuItem.Name = "FoodPantryToolStripMenuItem"
        Me.FoodPantryToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.FoodPantryToolStripMenuItem.Text = "Food Pantry"
        Me.FoodPantryToolStripMenuItem.Visible = False
        '
        'ChoicePantryToolStripMenuItem
        '
        Me.ChoicePantryToolStripMenuItem.Name = "ChoicePantryToolStripMenuItem"
        Me.ChoicePantryToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ChoicePantryToolStripMenuItem.Text = "Food Choice Pantry"
        Me.ChoicePantryToolStripMenuItem.Visible = False
        '
        'ClothingChoicePantryToolStripMenuItem
        '
        Me.ClothingChoicePantryToolStripMenuItem.Name = "ClothingChoicePantryToolStripMenuItem"
        Me.ClothingChoicePantryToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ClothingChoicePantryToolStripMenuItem.Text = "Clothing Choice Pantry"
        Me.ClothingChoicePantryToolStripMenuItem.Visible = False
        '
        'DistributionSitesToolStripMenuItem
        '
        Me.DistributionSitesToolStripMenuItem.Name = "DistributionSitesToolStripMenuItem"
        Me.DistributionSitesToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.DistributionSitesToolStripMenuItem.Text = "Distribution Sites"
        '
        'AgencyProfileToolStripMenuItem
        '
        Me.AgencyProfileToolStripMenuItem.Name = "AgencyProfileToolStripMenuItem"
        Me.AgencyProfileToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.AgencyProfileToolStripMenuItem.Text = "Agency Profile"
        '
        'ReportsMenu
        '
        Me.ReportsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateReportToolStripMenuItem, Me.SecondHarvestReportToolStripMenuItem, Me.ExcelToolStripMenuItem})
        Me.ReportsMenu.Name = "ReportsMenu"
        Me.ReportsMenu.Size = New System.Drawing.Size(57, 20)
        Me.ReportsMenu.Text = "Reports"
        '
        'CreateReportToolStripMenuItem
        '
        Me.CreateReportToolStripMenuItem.Name = "CreateReportToolStripMenuItem"
        Me.CreateReportToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.CreateReportToolStripMenuItem.Text = "Full Report"
        '
        'SecondHarvestReportToolStripMenuItem
        '
        Me.SecondHarvestReportToolStripMenuItem.Name = "SecondHarvestReportToolStripMenuItem"
        Me.SecondHarvestReportToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.SecondHarvestReportToolStripMenuItem.Text = "Second Harvest Report"
        '
        'ExcelToolStripMenuItem
        '
        Me.ExcelToolStripMenuItem.Name = "ExcelToolStripMenuItem"
        Me.ExcelToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ExcelToolStripMenuItem.Text = "Excel"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SoftwareUpdateToolStripMenuItem, Me.NewCountyDBToolStripMenuItem, Me.ActivateSoftwareToolStripMenuItem, Me.ProfileToolStripMenuItem, Me.SynchronizeDBToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(44, 20)
        Me.ToolsMenu.Text = "Tools"
        '
        'SoftwareUpdateToolStripMenuItem
        '
        Me.SoftwareUpdateToolStripMenuItem.Name = "SoftwareUpdateToolStripMenuItem"
        Me.SoftwareUpdateToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.SoftwareUpdateToolStripMenuItem.Text = "Software Update"
        '
        'NewCountyDBToolStripMenuItem
        '
        Me.NewCountyDBToolStripMenuItem.Name = "NewCountyDBToolStripMenuItem"
        Me.NewCountyDBToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.NewCountyDBToolStripMenuItem.Text = "New County DB"
        '
        'ActivateSoftwareToolStripMenuItem
        '
        Me.ActivateSoftwareToolStripMenuItem.Name = "ActivateSoftwareToolStripMenuItem"
        Me.ActivateSoftwareToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ActivateSoftwareToolStripMenuItem.Text = "Activate Software"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.V20ToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(40, 20)
        Me.HelpMenu.Text = "Help"
        '
        'V20ToolStripMenuItem
        '
        Me.V20ToolStripMenuItem.Name = "V20ToolStripMenuItem"
        Me.V20ToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.V20ToolStripMenuItem.Text = "V2.0"
        '
        'ProfileToolStripMenuItem
        '
        Me.ProfileToolStripMenuItem.Name = "ProfileToolStripMenuItem"
        Me.ProfileToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ProfileToolStripMenuItem.Text = "Profile"
        Me.ProfileToolStripMenuItem.Visible = False
        '
        'SynchronizeDBToolStripMenuItem
        '
        Me.SynchronizeDBToolStripMenuItem.Name = "SynchronizeDBToolStripMenuItem"
        Me.SynchronizeDBToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.SynchronizeDBToolStripMenuItem.Text = "Synchronize DB"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 562)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Main"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfigMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoftwareUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FoodPantryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChoicePantryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DistributionSitesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuestionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClothingChoicePantryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgencyProfileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents V20ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PantryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondHarvestReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewCountyDBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ServicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProfileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SynchronizeDBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
