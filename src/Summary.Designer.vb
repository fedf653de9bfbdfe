<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Summary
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Summary))
        Me.Addr1 = New System.Windows.Forms.Label()
        Me.House1 = New System.Windows.Forms.Label()
        Me.City1 = New System.Windows.Forms.Label()
        Me.Street1 = New System.Windows.Forms.Label()
        Me.Home1 = New System.Windows.Forms.Label()
        Me.Home2 = New System.Windows.Forms.Label()
        Me.Hhn2 = New System.Windows.Forms.Label()
        Me.Hhn1 = New System.Windows.Forms.Label()
        Me.HI2 = New System.Windows.Forms.Label()
        Me.HI1 = New System.Windows.Forms.Label()
        Me.WIC2 = New System.Windows.Forms.Label()
        Me.WIC1 = New System.Windows.Forms.Label()
        Me.FS2 = New System.Windows.Forms.Label()
        Me.FS1 = New System.Windows.Forms.Label()
        Me.Hisp2 = New System.Windows.Forms.Label()
        Me.Hisp1 = New System.Windows.Forms.Label()
        Me.Race2 = New System.Windows.Forms.Label()
        Me.Race1 = New System.Windows.Forms.Label()
        Me.ST2 = New System.Windows.Forms.Label()
        Me.Submit1 = New System.Windows.Forms.Button()
        Me.BackAddr = New System.Windows.Forms.Button()
        Me.ST1 = New System.Windows.Forms.Label()
        Me.LB1 = New System.Windows.Forms.ListBox()
        Me.AddrPanel = New System.Windows.Forms.Panel()
        Me.Educ1 = New System.Windows.Forms.Label()
        Me.IncL1 = New System.Windows.Forms.Label()
        Me.Hsg1 = New System.Windows.Forms.Label()
        Me.IncT1 = New System.Windows.Forms.Label()
        Me.Fam1 = New System.Windows.Forms.Label()
        Me.Educ2 = New System.Windows.Forms.Label()
        Me.Hsg2 = New System.Windows.Forms.Label()
        Me.IncL2 = New System.Windows.Forms.Label()
        Me.IncT2 = New System.Windows.Forms.Label()
        Me.Fam2 = New System.Windows.Forms.Label()
        Me.Month1 = New System.Windows.Forms.Label()
        Me.Today1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NS1 = New System.Windows.Forms.Label()
        Me.Prev1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Name1 = New System.Windows.Forms.Label()
        Me.Name2 = New System.Windows.Forms.Label()
        Me.Dis2 = New System.Windows.Forms.Label()
        Me.Dis1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CreateNotes = New System.Windows.Forms.Button()
        Me.ifm1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Addr1
        '
        Me.Addr1.AutoSize = True
        Me.Addr1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Addr1.Location = New System.Drawing.Point(265, 105)
        Me.Addr1.Name = "Addr1"
        Me.Addr1.Size = New System.Drawing.Size(114, 27)
        Me.Addr1.TabIndex = 0
        Me.Addr1.Text = "Address: "
        '
        'House1
        '
        Me.House1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.House1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.House1.Location = New System.Drawing.Point(385, 105)
        Me.House1.Name = "House1"
        Me.House1.Size = New System.Drawing.Size(87, 27)
        Me.House1.TabIndex = 3
        Me.House1.Text = "hn"
        '
        'City1
        '
        Me.City1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.City1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.City1.Location = New System.Drawing.Point(730, 105)
        Me.City1.Name = "City1"
        Me.City1.Size = New System.Drawing.Size(236, 27)
        Me.City1.TabIndex = 4
        Me.City1.Text = "ci"
        '
        'Street1
        '
        Me.Street1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Street1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Street1.Location = New System.Drawing.Point(467, 105)
        Me.Street1.Name = "Street1"
        Me.Street1.Size = New System.Drawing.Size(268, 27)
        Me.Street1.TabIndex = 5
        Me.Street1.Text = "st"
        '
        'Home1
        '
        Me.Home1.AutoSize = True
        Me.Home1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Home1.Location = New System.Drawing.Point(34, 105)
        Me.Home1.Name = "Home1"
        Me.Home1.Size = New System.Drawing.Size(118, 27)
        Me.Home1.TabIndex = 6
        Me.Home1.Text = "Homeless"
        '
        'Home2
        '
        Me.Home2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Home2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Home2.Location = New System.Drawing.Point(181, 105)
        Me.Home2.Name = "Home2"
        Me.Home2.Size = New System.Drawing.Size(63, 27)
        Me.Home2.TabIndex = 7
        Me.Home2.Text = "hyn"
        '
        'Hhn2
        '
        Me.Hhn2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hhn2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hhn2.Location = New System.Drawing.Point(270, 155)
        Me.Hhn2.Name = "Hhn2"
        Me.Hhn2.Size = New System.Drawing.Size(87, 27)
        Me.Hhn2.TabIndex = 11
        Me.Hhn2.Text = "hhn"
        '
        'Hhn1
        '
        Me.Hhn1.AutoSize = True
        Me.Hhn1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hhn1.Location = New System.Drawing.Point(34, 157)
        Me.Hhn1.Name = "Hhn1"
        Me.Hhn1.Size = New System.Drawing.Size(181, 27)
        Me.Hhn1.TabIndex = 10
        Me.Hhn1.Text = "# in Household:"
        '
        'HI2
        '
        Me.HI2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HI2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HI2.Location = New System.Drawing.Point(270, 195)
        Me.HI2.Name = "HI2"
        Me.HI2.Size = New System.Drawing.Size(87, 27)
        Me.HI2.TabIndex = 13
        Me.HI2.Text = "hyn"
        '
        'HI1
        '
        Me.HI1.AutoSize = True
        Me.HI1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HI1.Location = New System.Drawing.Point(34, 197)
        Me.HI1.Name = "HI1"
        Me.HI1.Size = New System.Drawing.Size(195, 27)
        Me.HI1.TabIndex = 12
        Me.HI1.Text = "Health Insurance"
        '
        'WIC2
        '
        Me.WIC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WIC2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WIC2.Location = New System.Drawing.Point(269, 312)
        Me.WIC2.Name = "WIC2"
        Me.WIC2.Size = New System.Drawing.Size(87, 27)
        Me.WIC2.TabIndex = 15
        Me.WIC2.Text = "WIC"
        '
        'WIC1
        '
        Me.WIC1.AutoSize = True
        Me.WIC1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WIC1.Location = New System.Drawing.Point(34, 313)
        Me.WIC1.Name = "WIC1"
        Me.WIC1.Size = New System.Drawing.Size(58, 27)
        Me.WIC1.TabIndex = 14
        Me.WIC1.Text = "WIC"
        '
        'FS2
        '
        Me.FS2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FS2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS2.Location = New System.Drawing.Point(269, 236)
        Me.FS2.Name = "FS2"
        Me.FS2.Size = New System.Drawing.Size(87, 27)
        Me.FS2.TabIndex = 17
        Me.FS2.Text = "fsyn"
        '
        'FS1
        '
        Me.FS1.AutoSize = True
        Me.FS1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FS1.Location = New System.Drawing.Point(34, 236)
        Me.FS1.Name = "FS1"
        Me.FS1.Size = New System.Drawing.Size(156, 27)
        Me.FS1.TabIndex = 16
        Me.FS1.Text = "Food Stamps"
        '
        'Hisp2
        '
        Me.Hisp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hisp2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hisp2.Location = New System.Drawing.Point(269, 350)
        Me.Hisp2.Name = "Hisp2"
        Me.Hisp2.Size = New System.Drawing.Size(87, 27)
        Me.Hisp2.TabIndex = 19
        Me.Hisp2.Text = "hiyn"
        '
        'Hisp1
        '
        Me.Hisp1.AutoSize = True
        Me.Hisp1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hisp1.Location = New System.Drawing.Point(34, 350)
        Me.Hisp1.Name = "Hisp1"
        Me.Hisp1.Size = New System.Drawing.Size(104, 27)
        Me.Hisp1.TabIndex = 18
        Me.Hisp1.Text = "Hispanic"
        '
        'Race2
        '
        Me.Race2.AutoSize = True
        Me.Race2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Race2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Race2.Location = New System.Drawing.Point(180, 391)
        Me.Race2.Name = "Race2"
        Me.Race2.Size = New System.Drawing.Size(62, 29)
        Me.Race2.TabIndex = 21
        Me.Race2.Text = "ethn"
        '
        'Race1
        '
        Me.Race1.AutoSize = True
        Me.Race1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Race1.Location = New System.Drawing.Point(36, 391)
        Me.Race1.Name = "Race1"
        Me.Race1.Size = New System.Drawing.Size(74, 27)
        Me.Race1.TabIndex = 20
        Me.Race1.Text = "Race:"
        '
        'ST2
        '
        Me.ST2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ST2.Location = New System.Drawing.Point(26, 428)
        Me.ST2.Name = "ST2"
        Me.ST2.Size = New System.Drawing.Size(237, 108)
        Me.ST2.TabIndex = 22
        Me.ST2.Text = resources.GetString("ST2.Text")
        '
        'Submit1
        '
        Me.Submit1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Submit1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Submit1.FlatAppearance.BorderSize = 2
        Me.Submit1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Submit1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Submit1.Location = New System.Drawing.Point(269, 465)
        Me.Submit1.Name = "Submit1"
        Me.Submit1.Size = New System.Drawing.Size(188, 73)
        Me.Submit1.TabIndex = 98
        Me.Submit1.Text = "Submit"
        Me.Submit1.UseVisualStyleBackColor = False
        '
        'BackAddr
        '
        Me.BackAddr.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.BackAddr.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.BackAddr.FlatAppearance.BorderSize = 2
        Me.BackAddr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackAddr.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackAddr.Location = New System.Drawing.Point(16, 11)
        Me.BackAddr.Name = "BackAddr"
        Me.BackAddr.Size = New System.Drawing.Size(132, 36)
        Me.BackAddr.TabIndex = 101
        Me.BackAddr.Text = "Back"
        Me.BackAddr.UseVisualStyleBackColor = False
        '
        'ST1
        '
        Me.ST1.AutoSize = True
        Me.ST1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ST1.Location = New System.Drawing.Point(231, 9)
        Me.ST1.Name = "ST1"
        Me.ST1.Size = New System.Drawing.Size(578, 29)
        Me.ST1.TabIndex = 102
        Me.ST1.Text = "Please verify your information, then click Submit."
        '
        'LB1
        '
        Me.LB1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB1.FormattingEnabled = True
        Me.LB1.ItemHeight = 18
        Me.LB1.Location = New System.Drawing.Point(847, 138)
        Me.LB1.Name = "LB1"
        Me.LB1.Size = New System.Drawing.Size(146, 184)
        Me.LB1.TabIndex = 104
        '
        'AddrPanel
        '
        Me.AddrPanel.Location = New System.Drawing.Point(269, 97)
        Me.AddrPanel.Name = "AddrPanel"
        Me.AddrPanel.Size = New System.Drawing.Size(697, 35)
        Me.AddrPanel.TabIndex = 105
        '
        'Educ1
        '
        Me.Educ1.AutoSize = True
        Me.Educ1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Educ1.Location = New System.Drawing.Point(405, 157)
        Me.Educ1.Name = "Educ1"
        Me.Educ1.Size = New System.Drawing.Size(127, 27)
        Me.Educ1.TabIndex = 106
        Me.Educ1.Text = "Education:"
        '
        'IncL1
        '
        Me.IncL1.AutoSize = True
        Me.IncL1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncL1.Location = New System.Drawing.Point(405, 276)
        Me.IncL1.Name = "IncL1"
        Me.IncL1.Size = New System.Drawing.Size(97, 22)
        Me.IncL1.TabIndex = 107
        Me.IncL1.Text = "Inc. Level:"
        '
        'Hsg1
        '
        Me.Hsg1.AutoSize = True
        Me.Hsg1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hsg1.Location = New System.Drawing.Point(405, 316)
        Me.Hsg1.Name = "Hsg1"
        Me.Hsg1.Size = New System.Drawing.Size(84, 22)
        Me.Hsg1.TabIndex = 108
        Me.Hsg1.Text = "Housing:"
        '
        'IncT1
        '
        Me.IncT1.AutoSize = True
        Me.IncT1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncT1.Location = New System.Drawing.Point(405, 236)
        Me.IncT1.Name = "IncT1"
        Me.IncT1.Size = New System.Drawing.Size(117, 27)
        Me.IncT1.TabIndex = 110
        Me.IncT1.Text = "Inc. Type:"
        '
        'Fam1
        '
        Me.Fam1.AutoSize = True
        Me.Fam1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fam1.Location = New System.Drawing.Point(405, 197)
        Me.Fam1.Name = "Fam1"
        Me.Fam1.Size = New System.Drawing.Size(90, 27)
        Me.Fam1.TabIndex = 111
        Me.Fam1.Text = "Family:"
        '
        'Educ2
        '
        Me.Educ2.AutoSize = True
        Me.Educ2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Educ2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Educ2.Location = New System.Drawing.Point(548, 162)
        Me.Educ2.Name = "Educ2"
        Me.Educ2.Size = New System.Drawing.Size(36, 20)
        Me.Educ2.TabIndex = 112
        Me.Educ2.Text = "edu"
        '
        'Hsg2
        '
        Me.Hsg2.AutoSize = True
        Me.Hsg2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Hsg2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hsg2.Location = New System.Drawing.Point(548, 314)
        Me.Hsg2.Name = "Hsg2"
        Me.Hsg2.Size = New System.Drawing.Size(34, 20)
        Me.Hsg2.TabIndex = 114
        Me.Hsg2.Text = "hhn"
        '
        'IncL2
        '
        Me.IncL2.AutoSize = True
        Me.IncL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IncL2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncL2.Location = New System.Drawing.Point(548, 277)
        Me.IncL2.Name = "IncL2"
        Me.IncL2.Size = New System.Drawing.Size(34, 20)
        Me.IncL2.TabIndex = 115
        Me.IncL2.Text = "hhn"
        '
        'IncT2
        '
        Me.IncT2.AutoSize = True
        Me.IncT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IncT2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncT2.Location = New System.Drawing.Point(548, 237)
        Me.IncT2.Name = "IncT2"
        Me.IncT2.Size = New System.Drawing.Size(34, 20)
        Me.IncT2.TabIndex = 116
        Me.IncT2.Text = "hhn"
        '
        'Fam2
        '
        Me.Fam2.AutoSize = True
        Me.Fam2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Fam2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fam2.Location = New System.Drawing.Point(548, 202)
        Me.Fam2.Name = "Fam2"
        Me.Fam2.Size = New System.Drawing.Size(34, 20)
        Me.Fam2.TabIndex = 117
        Me.Fam2.Text = "hhn"
        '
        'Month1
        '
        Me.Month1.AutoSize = True
        Me.Month1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Month1.Location = New System.Drawing.Point(928, 417)
        Me.Month1.Name = "Month1"
        Me.Month1.Size = New System.Drawing.Size(51, 27)
        Me.Month1.TabIndex = 130
        Me.Month1.Text = "mct"
        Me.Month1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Today1
        '
        Me.Today1.AutoSize = True
        Me.Today1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Today1.Location = New System.Drawing.Point(821, 417)
        Me.Today1.Name = "Today1"
        Me.Today1.Size = New System.Drawing.Size(45, 27)
        Me.Today1.TabIndex = 129
        Me.Today1.Text = "dct"
        Me.Today1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(914, 390)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 27)
        Me.Label7.TabIndex = 128
        Me.Label7.Text = "Month"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(802, 390)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 27)
        Me.Label2.TabIndex = 127
        Me.Label2.Text = "Today"
        '
        'NS1
        '
        Me.NS1.AutoSize = True
        Me.NS1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NS1.Location = New System.Drawing.Point(854, 363)
        Me.NS1.Name = "NS1"
        Me.NS1.Size = New System.Drawing.Size(86, 27)
        Me.NS1.TabIndex = 126
        Me.NS1.Text = "Clients"
        '
        'Prev1
        '
        Me.Prev1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prev1.ForeColor = System.Drawing.Color.Blue
        Me.Prev1.Location = New System.Drawing.Point(505, 422)
        Me.Prev1.Name = "Prev1"
        Me.Prev1.Size = New System.Drawing.Size(496, 121)
        Me.Prev1.TabIndex = 131
        Me.Prev1.Text = "Prev?"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(405, 350)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 27)
        Me.Label1.TabIndex = 132
        Me.Label1.Text = "Client #"
        '
        'Name1
        '
        Me.Name1.AutoSize = True
        Me.Name1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name1.Location = New System.Drawing.Point(36, 62)
        Me.Name1.Name = "Name1"
        Me.Name1.Size = New System.Drawing.Size(82, 27)
        Me.Name1.TabIndex = 134
        Me.Name1.Text = "Name:"
        '
        'Name2
        '
        Me.Name2.AutoSize = True
        Me.Name2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Name2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name2.Location = New System.Drawing.Point(270, 65)
        Me.Name2.Name = "Name2"
        Me.Name2.Size = New System.Drawing.Size(74, 29)
        Me.Name2.TabIndex = 135
        Me.Name2.Text = "name"
        '
        'Dis2
        '
        Me.Dis2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dis2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dis2.Location = New System.Drawing.Point(269, 274)
        Me.Dis2.Name = "Dis2"
        Me.Dis2.Size = New System.Drawing.Size(87, 27)
        Me.Dis2.TabIndex = 137
        Me.Dis2.Text = "disn"
        '
        'Dis1
        '
        Me.Dis1.AutoSize = True
        Me.Dis1.BackColor = System.Drawing.Color.MintCream
        Me.Dis1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dis1.Location = New System.Drawing.Point(34, 275)
        Me.Dis1.Name = "Dis1"
        Me.Dis1.Size = New System.Drawing.Size(106, 27)
        Me.Dis1.TabIndex = 136
        Me.Dis1.Text = "Disabled"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(233, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(341, 13)
        Me.Label3.TabIndex = 138
        Me.Label3.Text = "To correct a field, double click on that field to be taken to that question"
        '
        'CreateNotes
        '
        Me.CreateNotes.BackColor = System.Drawing.Color.Gold
        Me.CreateNotes.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CreateNotes.FlatAppearance.BorderSize = 2
        Me.CreateNotes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreateNotes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateNotes.Location = New System.Drawing.Point(864, 11)
        Me.CreateNotes.Name = "CreateNotes"
        Me.CreateNotes.Size = New System.Drawing.Size(132, 36)
        Me.CreateNotes.TabIndex = 139
        Me.CreateNotes.Text = "Create Notes"
        Me.CreateNotes.UseVisualStyleBackColor = False
        '
        'ifm1
        '
        Me.ifm1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ifm1.Location = New System.Drawing.Point(548, 348)
        Me.ifm1.Name = "ifm1"
        Me.ifm1.Size = New System.Drawing.Size(220, 35)
        Me.ifm1.TabIndex = 140
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(864, 324)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(132, 36)
        Me.Button1.TabIndex = 141
        Me.Button1.Text = "Cancel Entry"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Summary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(1008, 542)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ifm1)
        Me.Controls.Add(Me.CreateNotes)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Dis2)
        Me.Controls.Add(Me.Dis1)
        Me.Controls.Add(Me.Name2)
        Me.Controls.Add(Me.Name1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Month1)
        Me.Controls.Add(Me.Today1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NS1)
        Me.Controls.Add(Me.Fam2)
        Me.Controls.Add(Me.IncT2)
        Me.Controls.Add(Me.IncL2)
        Me.Controls.Add(Me.Hsg2)
        Me.Controls.Add(Me.Educ2)
        Me.Controls.Add(Me.Fam1)
        Me.Controls.Add(Me.IncT1)
        Me.Controls.Add(Me.Hsg1)
        Me.Controls.Add(Me.IncL1)
        Me.Controls.Add(Me.Educ1)
        Me.Controls.Add(Me.AddrPanel)
        Me.Controls.Add(Me.LB1)
        Me.Controls.Add(Me.ST1)
        Me.Controls.Add(Me.BackAddr)
        Me.Controls.Add(Me.Submit1)
        Me.Controls.Add(Me.ST2)
        Me.Controls.Add(Me.Race2)
        Me.Controls.Add(Me.Race1)
        Me.Controls.Add(Me.Hisp2)
        Me.Controls.Add(Me.Hisp1)
        Me.Controls.Add(Me.FS2)
        Me.Controls.Add(Me.FS1)
        Me.Controls.Add(Me.WIC2)
        Me.Controls.Add(Me.WIC1)
        Me.Controls.Add(Me.HI2)
        Me.Controls.Add(Me.HI1)
        Me.Controls.Add(Me.Hhn2)
        Me.Controls.Add(Me.Hhn1)
        Me.Controls.Add(Me.Home2)
        Me.Controls.Add(Me.Home1)
        Me.Controls.Add(Me.Street1)
        Me.Controls.Add(Me.City1)
        Me.Controls.Add(Me.House1)
        Me.Controls.Add(Me.Addr1)
        Me.Controls.Add(Me.Prev1)
        Me.Name = "Summary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Summary"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Addr1 As System.Windows.Forms.Label
    Friend WithEvents House1 As System.Windows.Forms.Label
    Friend WithEvents City1 As System.Windows.Forms.Label
    Friend WithEvents Street1 As System.Windows.Forms.Label
    Friend WithEvents Home1 As System.Windows.Forms.Label
    Friend WithEvents Home2 As System.Windows.Forms.Label
    Friend WithEvents Hhn2 As System.Windows.Forms.Label
    Friend WithEvents Hhn1 As System.Windows.Forms.Label
    Friend WithEvents HI2 As System.Windows.Forms.Label
    Friend WithEvents HI1 As System.Windows.Forms.Label
    Friend WithEvents WIC2 As System.Windows.Forms.Label
    Friend WithEvents WIC1 As System.Windows.Forms.Label
    Friend WithEvents FS2 As System.Windows.Forms.Label
    Friend WithEvents FS1 As System.Windows.Forms.Label
    Friend WithEvents Hisp2 As System.Windows.Forms.Label
    Friend WithEvents Hisp1 As System.Windows.Forms.Label
    Friend WithEvents Race2 As System.Windows.Forms.Label
    Friend WithEvents Race1 As System.Windows.Forms.Label
    Friend WithEvents ST2 As System.Windows.Forms.Label
    Friend WithEvents Submit1 As System.Windows.Forms.Button
    Friend WithEvents BackAddr As System.Windows.Forms.Button
    Friend WithEvents ST1 As System.Windows.Forms.Label
    Friend WithEvents LB1 As System.Windows.Forms.ListBox
    Friend WithEvents AddrPanel As System.Windows.Forms.Panel
    Friend WithEvents Educ1 As System.Windows.Forms.Label
    Friend WithEvents IncL1 As System.Windows.Forms.Label
    Friend WithEvents Hsg1 As System.Windows.Forms.Label
    Friend WithEvents IncT1 As System.Windows.Forms.Label
    Friend WithEvents Fam1 As System.Windows.Forms.Label
    Friend WithEvents Educ2 As System.Windows.Forms.Label
    Friend WithEvents Hsg2 As System.Windows.Forms.Label
    Friend WithEvents IncL2 As System.Windows.Forms.Label
    Friend WithEvents IncT2 As System.Windows.Forms.Label
    Friend WithEvents Fam2 As System.Windows.Forms.Label
    Friend WithEvents Month1 As System.Windows.Forms.Label
    Friend WithEvents Today1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NS1 As System.Windows.Forms.Label
    Friend WithEvents Prev1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Name1 As System.Windows.Forms.Label
    Friend WithEvents Name2 As System.Windows.Forms.Label
    Friend WithEvents Dis2 As System.Windows.Forms.Label
    Friend WithEvents Dis1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CreateNotes As System.Windows.Forms.Button
    Friend WithEvents ifm1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
