<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Me.gbPrinterBadge = New System.Windows.Forms.GroupBox()
        Me.tbBadgeHeight = New System.Windows.Forms.TextBox()
        Me.tbBadgeWidth = New System.Windows.Forms.TextBox()
        Me.lbBadgeHeight = New System.Windows.Forms.Label()
        Me.lbBadgeWidth = New System.Windows.Forms.Label()
        Me.tbPrinter = New System.Windows.Forms.TextBox()
        Me.lbPrinter = New System.Windows.Forms.Label()
        Me.gbName = New System.Windows.Forms.GroupBox()
        Me.tbNameOffsetTop = New System.Windows.Forms.TextBox()
        Me.lbNameOffsetTop = New System.Windows.Forms.Label()
        Me.tbNameOffsetLeft = New System.Windows.Forms.TextBox()
        Me.lbNameOffsetLeft = New System.Windows.Forms.Label()
        Me.cbNameFontAlignment = New System.Windows.Forms.ComboBox()
        Me.cbNameFontBold = New System.Windows.Forms.ComboBox()
        Me.tbNameFontSize = New System.Windows.Forms.TextBox()
        Me.lbNameAlignment = New System.Windows.Forms.Label()
        Me.lbNameBold = New System.Windows.Forms.Label()
        Me.lbNameFontSize = New System.Windows.Forms.Label()
        Me.gbCompany = New System.Windows.Forms.GroupBox()
        Me.tbCompanyOffsetTop = New System.Windows.Forms.TextBox()
        Me.lbCompanyOffsetTop = New System.Windows.Forms.Label()
        Me.tbCompanyOffsetLeft = New System.Windows.Forms.TextBox()
        Me.lbCompanyOffsetLeft = New System.Windows.Forms.Label()
        Me.cbCompanyFontAlignment = New System.Windows.Forms.ComboBox()
        Me.cbCompanyFontBold = New System.Windows.Forms.ComboBox()
        Me.tbCompanyFontSize = New System.Windows.Forms.TextBox()
        Me.lbCompanyFontAlignment = New System.Windows.Forms.Label()
        Me.lbCompanyFontBold = New System.Windows.Forms.Label()
        Me.lbCompanyFontSize = New System.Windows.Forms.Label()
        Me.gbSN = New System.Windows.Forms.GroupBox()
        Me.tbSNOffsetTop = New System.Windows.Forms.TextBox()
        Me.lbSNOffsetTop = New System.Windows.Forms.Label()
        Me.tbSNOffsetLeft = New System.Windows.Forms.TextBox()
        Me.lbSNOffsetLeft = New System.Windows.Forms.Label()
        Me.cbSNFontAlignment = New System.Windows.Forms.ComboBox()
        Me.cbSNFontBold = New System.Windows.Forms.ComboBox()
        Me.tbSNFontSize = New System.Windows.Forms.TextBox()
        Me.lbSNFontAlignment = New System.Windows.Forms.Label()
        Me.lbSNFontBold = New System.Windows.Forms.Label()
        Me.lbSNFontSize = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.gbBC = New System.Windows.Forms.GroupBox()
        Me.tbBCOffsetTop = New System.Windows.Forms.TextBox()
        Me.lbBCOffsetTop = New System.Windows.Forms.Label()
        Me.tbBCOffsetLeft = New System.Windows.Forms.TextBox()
        Me.lbBCOffsetLeft = New System.Windows.Forms.Label()
        Me.cbBCFontAlignment = New System.Windows.Forms.ComboBox()
        Me.cbBCEnabled = New System.Windows.Forms.ComboBox()
        Me.tbBCFontSize = New System.Windows.Forms.TextBox()
        Me.lbBCFontAlignment = New System.Windows.Forms.Label()
        Me.lbBCEnabled = New System.Windows.Forms.Label()
        Me.lbBCFontSize = New System.Windows.Forms.Label()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.gbEx1 = New System.Windows.Forms.GroupBox()
        Me.tbEx1OffsetTop = New System.Windows.Forms.TextBox()
        Me.lbEx1OffsetTop = New System.Windows.Forms.Label()
        Me.tbEx1OffsetLeft = New System.Windows.Forms.TextBox()
        Me.lbEx1OffsetLeft = New System.Windows.Forms.Label()
        Me.cbEx1FontAlignment = New System.Windows.Forms.ComboBox()
        Me.cbEx1FontBold = New System.Windows.Forms.ComboBox()
        Me.tbEx1FontSize = New System.Windows.Forms.TextBox()
        Me.lbEx1FontAlignment = New System.Windows.Forms.Label()
        Me.lbEx1FontBold = New System.Windows.Forms.Label()
        Me.lbEx1FontSize = New System.Windows.Forms.Label()
        Me.gbPrinterBadge.SuspendLayout()
        Me.gbName.SuspendLayout()
        Me.gbCompany.SuspendLayout()
        Me.gbSN.SuspendLayout()
        Me.gbBC.SuspendLayout()
        Me.gbEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbPrinterBadge
        '
        Me.gbPrinterBadge.Controls.Add(Me.tbBadgeHeight)
        Me.gbPrinterBadge.Controls.Add(Me.tbBadgeWidth)
        Me.gbPrinterBadge.Controls.Add(Me.lbBadgeHeight)
        Me.gbPrinterBadge.Controls.Add(Me.lbBadgeWidth)
        Me.gbPrinterBadge.Controls.Add(Me.tbPrinter)
        Me.gbPrinterBadge.Controls.Add(Me.lbPrinter)
        Me.gbPrinterBadge.Location = New System.Drawing.Point(214, 12)
        Me.gbPrinterBadge.Name = "gbPrinterBadge"
        Me.gbPrinterBadge.Size = New System.Drawing.Size(398, 72)
        Me.gbPrinterBadge.TabIndex = 0
        Me.gbPrinterBadge.TabStop = False
        Me.gbPrinterBadge.Text = "Printer and Badge Size"
        '
        'tbBadgeHeight
        '
        Me.tbBadgeHeight.Location = New System.Drawing.Point(280, 43)
        Me.tbBadgeHeight.Name = "tbBadgeHeight"
        Me.tbBadgeHeight.Size = New System.Drawing.Size(100, 20)
        Me.tbBadgeHeight.TabIndex = 5
        '
        'tbBadgeWidth
        '
        Me.tbBadgeWidth.Location = New System.Drawing.Point(280, 18)
        Me.tbBadgeWidth.Name = "tbBadgeWidth"
        Me.tbBadgeWidth.Size = New System.Drawing.Size(100, 20)
        Me.tbBadgeWidth.TabIndex = 4
        '
        'lbBadgeHeight
        '
        Me.lbBadgeHeight.AutoSize = True
        Me.lbBadgeHeight.Location = New System.Drawing.Point(199, 46)
        Me.lbBadgeHeight.Name = "lbBadgeHeight"
        Me.lbBadgeHeight.Size = New System.Drawing.Size(78, 13)
        Me.lbBadgeHeight.TabIndex = 3
        Me.lbBadgeHeight.Text = "Badge Height :"
        '
        'lbBadgeWidth
        '
        Me.lbBadgeWidth.AutoSize = True
        Me.lbBadgeWidth.Location = New System.Drawing.Point(202, 21)
        Me.lbBadgeWidth.Name = "lbBadgeWidth"
        Me.lbBadgeWidth.Size = New System.Drawing.Size(75, 13)
        Me.lbBadgeWidth.TabIndex = 2
        Me.lbBadgeWidth.Text = "Badge Width :"
        '
        'tbPrinter
        '
        Me.tbPrinter.Location = New System.Drawing.Point(143, 18)
        Me.tbPrinter.Name = "tbPrinter"
        Me.tbPrinter.Size = New System.Drawing.Size(33, 20)
        Me.tbPrinter.TabIndex = 1
        '
        'lbPrinter
        '
        Me.lbPrinter.AutoSize = True
        Me.lbPrinter.Location = New System.Drawing.Point(6, 21)
        Me.lbPrinter.Name = "lbPrinter"
        Me.lbPrinter.Size = New System.Drawing.Size(135, 13)
        Me.lbPrinter.TabIndex = 0
        Me.lbPrinter.Text = "You are printing to Printer : "
        '
        'gbName
        '
        Me.gbName.Controls.Add(Me.tbNameOffsetTop)
        Me.gbName.Controls.Add(Me.lbNameOffsetTop)
        Me.gbName.Controls.Add(Me.tbNameOffsetLeft)
        Me.gbName.Controls.Add(Me.lbNameOffsetLeft)
        Me.gbName.Controls.Add(Me.cbNameFontAlignment)
        Me.gbName.Controls.Add(Me.cbNameFontBold)
        Me.gbName.Controls.Add(Me.tbNameFontSize)
        Me.gbName.Controls.Add(Me.lbNameAlignment)
        Me.gbName.Controls.Add(Me.lbNameBold)
        Me.gbName.Controls.Add(Me.lbNameFontSize)
        Me.gbName.Location = New System.Drawing.Point(14, 170)
        Me.gbName.Name = "gbName"
        Me.gbName.Size = New System.Drawing.Size(398, 85)
        Me.gbName.TabIndex = 1
        Me.gbName.TabStop = False
        Me.gbName.Text = "Name"
        '
        'tbNameOffsetTop
        '
        Me.tbNameOffsetTop.Location = New System.Drawing.Point(264, 54)
        Me.tbNameOffsetTop.Name = "tbNameOffsetTop"
        Me.tbNameOffsetTop.Size = New System.Drawing.Size(33, 20)
        Me.tbNameOffsetTop.TabIndex = 10
        '
        'lbNameOffsetTop
        '
        Me.lbNameOffsetTop.AutoSize = True
        Me.lbNameOffsetTop.Location = New System.Drawing.Point(157, 57)
        Me.lbNameOffsetTop.Name = "lbNameOffsetTop"
        Me.lbNameOffsetTop.Size = New System.Drawing.Size(104, 13)
        Me.lbNameOffsetTop.TabIndex = 9
        Me.lbNameOffsetTop.Text = "Offset from the Top :"
        '
        'tbNameOffsetLeft
        '
        Me.tbNameOffsetLeft.Location = New System.Drawing.Point(108, 53)
        Me.tbNameOffsetLeft.Name = "tbNameOffsetLeft"
        Me.tbNameOffsetLeft.Size = New System.Drawing.Size(33, 20)
        Me.tbNameOffsetLeft.TabIndex = 8
        '
        'lbNameOffsetLeft
        '
        Me.lbNameOffsetLeft.AutoSize = True
        Me.lbNameOffsetLeft.Location = New System.Drawing.Point(6, 57)
        Me.lbNameOffsetLeft.Name = "lbNameOffsetLeft"
        Me.lbNameOffsetLeft.Size = New System.Drawing.Size(106, 13)
        Me.lbNameOffsetLeft.TabIndex = 7
        Me.lbNameOffsetLeft.Text = "Offset from the Left : "
        '
        'cbNameFontAlignment
        '
        Me.cbNameFontAlignment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNameFontAlignment.FormattingEnabled = True
        Me.cbNameFontAlignment.Items.AddRange(New Object() {"Left", "Center", "Right"})
        Me.cbNameFontAlignment.Location = New System.Drawing.Point(303, 23)
        Me.cbNameFontAlignment.Name = "cbNameFontAlignment"
        Me.cbNameFontAlignment.Size = New System.Drawing.Size(77, 21)
        Me.cbNameFontAlignment.TabIndex = 6
        '
        'cbNameFontBold
        '
        Me.cbNameFontBold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNameFontBold.FormattingEnabled = True
        Me.cbNameFontBold.Items.AddRange(New Object() {"Yes", "No"})
        Me.cbNameFontBold.Location = New System.Drawing.Point(160, 21)
        Me.cbNameFontBold.Name = "cbNameFontBold"
        Me.cbNameFontBold.Size = New System.Drawing.Size(47, 21)
        Me.cbNameFontBold.TabIndex = 5
        '
        'tbNameFontSize
        '
        Me.tbNameFontSize.Location = New System.Drawing.Point(63, 23)
        Me.tbNameFontSize.Name = "tbNameFontSize"
        Me.tbNameFontSize.Size = New System.Drawing.Size(33, 20)
        Me.tbNameFontSize.TabIndex = 3
        '
        'lbNameAlignment
        '
        Me.lbNameAlignment.AutoSize = True
        Me.lbNameAlignment.Location = New System.Drawing.Point(219, 26)
        Me.lbNameAlignment.Name = "lbNameAlignment"
        Me.lbNameAlignment.Size = New System.Drawing.Size(83, 13)
        Me.lbNameAlignment.TabIndex = 2
        Me.lbNameAlignment.Text = "Font Alignment :"
        '
        'lbNameBold
        '
        Me.lbNameBold.AutoSize = True
        Me.lbNameBold.Location = New System.Drawing.Point(102, 26)
        Me.lbNameBold.Name = "lbNameBold"
        Me.lbNameBold.Size = New System.Drawing.Size(58, 13)
        Me.lbNameBold.TabIndex = 1
        Me.lbNameBold.Text = "Font Bold :"
        '
        'lbNameFontSize
        '
        Me.lbNameFontSize.AutoSize = True
        Me.lbNameFontSize.Location = New System.Drawing.Point(6, 27)
        Me.lbNameFontSize.Name = "lbNameFontSize"
        Me.lbNameFontSize.Size = New System.Drawing.Size(57, 13)
        Me.lbNameFontSize.TabIndex = 0
        Me.lbNameFontSize.Text = "Font Size :"
        '
        'gbCompany
        '
        Me.gbCompany.Controls.Add(Me.tbCompanyOffsetTop)
        Me.gbCompany.Controls.Add(Me.lbCompanyOffsetTop)
        Me.gbCompany.Controls.Add(Me.tbCompanyOffsetLeft)
        Me.gbCompany.Controls.Add(Me.lbCompanyOffsetLeft)
        Me.gbCompany.Controls.Add(Me.cbCompanyFontAlignment)
        Me.gbCompany.Controls.Add(Me.cbCompanyFontBold)
        Me.gbCompany.Controls.Add(Me.tbCompanyFontSize)
        Me.gbCompany.Controls.Add(Me.lbCompanyFontAlignment)
        Me.gbCompany.Controls.Add(Me.lbCompanyFontBold)
        Me.gbCompany.Controls.Add(Me.lbCompanyFontSize)
        Me.gbCompany.Location = New System.Drawing.Point(14, 259)
        Me.gbCompany.Name = "gbCompany"
        Me.gbCompany.Size = New System.Drawing.Size(398, 87)
        Me.gbCompany.TabIndex = 2
        Me.gbCompany.TabStop = False
        Me.gbCompany.Text = "Company Name"
        '
        'tbCompanyOffsetTop
        '
        Me.tbCompanyOffsetTop.Location = New System.Drawing.Point(270, 57)
        Me.tbCompanyOffsetTop.Name = "tbCompanyOffsetTop"
        Me.tbCompanyOffsetTop.Size = New System.Drawing.Size(33, 20)
        Me.tbCompanyOffsetTop.TabIndex = 20
        '
        'lbCompanyOffsetTop
        '
        Me.lbCompanyOffsetTop.AutoSize = True
        Me.lbCompanyOffsetTop.Location = New System.Drawing.Point(163, 60)
        Me.lbCompanyOffsetTop.Name = "lbCompanyOffsetTop"
        Me.lbCompanyOffsetTop.Size = New System.Drawing.Size(104, 13)
        Me.lbCompanyOffsetTop.TabIndex = 19
        Me.lbCompanyOffsetTop.Text = "Offset from the Top :"
        '
        'tbCompanyOffsetLeft
        '
        Me.tbCompanyOffsetLeft.Location = New System.Drawing.Point(114, 56)
        Me.tbCompanyOffsetLeft.Name = "tbCompanyOffsetLeft"
        Me.tbCompanyOffsetLeft.Size = New System.Drawing.Size(33, 20)
        Me.tbCompanyOffsetLeft.TabIndex = 18
        '
        'lbCompanyOffsetLeft
        '
        Me.lbCompanyOffsetLeft.AutoSize = True
        Me.lbCompanyOffsetLeft.Location = New System.Drawing.Point(12, 60)
        Me.lbCompanyOffsetLeft.Name = "lbCompanyOffsetLeft"
        Me.lbCompanyOffsetLeft.Size = New System.Drawing.Size(106, 13)
        Me.lbCompanyOffsetLeft.TabIndex = 17
        Me.lbCompanyOffsetLeft.Text = "Offset from the Left : "
        '
        'cbCompanyFontAlignment
        '
        Me.cbCompanyFontAlignment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCompanyFontAlignment.FormattingEnabled = True
        Me.cbCompanyFontAlignment.Items.AddRange(New Object() {"Left", "Center", "Right"})
        Me.cbCompanyFontAlignment.Location = New System.Drawing.Point(309, 26)
        Me.cbCompanyFontAlignment.Name = "cbCompanyFontAlignment"
        Me.cbCompanyFontAlignment.Size = New System.Drawing.Size(77, 21)
        Me.cbCompanyFontAlignment.TabIndex = 16
        '
        'cbCompanyFontBold
        '
        Me.cbCompanyFontBold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCompanyFontBold.FormattingEnabled = True
        Me.cbCompanyFontBold.Items.AddRange(New Object() {"Yes", "No"})
        Me.cbCompanyFontBold.Location = New System.Drawing.Point(166, 24)
        Me.cbCompanyFontBold.Name = "cbCompanyFontBold"
        Me.cbCompanyFontBold.Size = New System.Drawing.Size(47, 21)
        Me.cbCompanyFontBold.TabIndex = 15
        '
        'tbCompanyFontSize
        '
        Me.tbCompanyFontSize.Location = New System.Drawing.Point(69, 26)
        Me.tbCompanyFontSize.Name = "tbCompanyFontSize"
        Me.tbCompanyFontSize.Size = New System.Drawing.Size(33, 20)
        Me.tbCompanyFontSize.TabIndex = 14
        '
        'lbCompanyFontAlignment
        '
        Me.lbCompanyFontAlignment.AutoSize = True
        Me.lbCompanyFontAlignment.Location = New System.Drawing.Point(225, 29)
        Me.lbCompanyFontAlignment.Name = "lbCompanyFontAlignment"
        Me.lbCompanyFontAlignment.Size = New System.Drawing.Size(83, 13)
        Me.lbCompanyFontAlignment.TabIndex = 13
        Me.lbCompanyFontAlignment.Text = "Font Alignment :"
        '
        'lbCompanyFontBold
        '
        Me.lbCompanyFontBold.AutoSize = True
        Me.lbCompanyFontBold.Location = New System.Drawing.Point(108, 29)
        Me.lbCompanyFontBold.Name = "lbCompanyFontBold"
        Me.lbCompanyFontBold.Size = New System.Drawing.Size(58, 13)
        Me.lbCompanyFontBold.TabIndex = 12
        Me.lbCompanyFontBold.Text = "Font Bold :"
        '
        'lbCompanyFontSize
        '
        Me.lbCompanyFontSize.AutoSize = True
        Me.lbCompanyFontSize.Location = New System.Drawing.Point(12, 30)
        Me.lbCompanyFontSize.Name = "lbCompanyFontSize"
        Me.lbCompanyFontSize.Size = New System.Drawing.Size(57, 13)
        Me.lbCompanyFontSize.TabIndex = 11
        Me.lbCompanyFontSize.Text = "Font Size :"
        '
        'gbSN
        '
        Me.gbSN.Controls.Add(Me.tbSNOffsetTop)
        Me.gbSN.Controls.Add(Me.lbSNOffsetTop)
        Me.gbSN.Controls.Add(Me.tbSNOffsetLeft)
        Me.gbSN.Controls.Add(Me.lbSNOffsetLeft)
        Me.gbSN.Controls.Add(Me.cbSNFontAlignment)
        Me.gbSN.Controls.Add(Me.cbSNFontBold)
        Me.gbSN.Controls.Add(Me.tbSNFontSize)
        Me.gbSN.Controls.Add(Me.lbSNFontAlignment)
        Me.gbSN.Controls.Add(Me.lbSNFontBold)
        Me.gbSN.Controls.Add(Me.lbSNFontSize)
        Me.gbSN.Location = New System.Drawing.Point(14, 90)
        Me.gbSN.Name = "gbSN"
        Me.gbSN.Size = New System.Drawing.Size(398, 75)
        Me.gbSN.TabIndex = 3
        Me.gbSN.TabStop = False
        Me.gbSN.Text = "Delegate Number"
        '
        'tbSNOffsetTop
        '
        Me.tbSNOffsetTop.Location = New System.Drawing.Point(270, 48)
        Me.tbSNOffsetTop.Name = "tbSNOffsetTop"
        Me.tbSNOffsetTop.Size = New System.Drawing.Size(33, 20)
        Me.tbSNOffsetTop.TabIndex = 30
        '
        'lbSNOffsetTop
        '
        Me.lbSNOffsetTop.AutoSize = True
        Me.lbSNOffsetTop.Location = New System.Drawing.Point(163, 51)
        Me.lbSNOffsetTop.Name = "lbSNOffsetTop"
        Me.lbSNOffsetTop.Size = New System.Drawing.Size(104, 13)
        Me.lbSNOffsetTop.TabIndex = 29
        Me.lbSNOffsetTop.Text = "Offset from the Top :"
        '
        'tbSNOffsetLeft
        '
        Me.tbSNOffsetLeft.Location = New System.Drawing.Point(114, 47)
        Me.tbSNOffsetLeft.Name = "tbSNOffsetLeft"
        Me.tbSNOffsetLeft.Size = New System.Drawing.Size(33, 20)
        Me.tbSNOffsetLeft.TabIndex = 28
        '
        'lbSNOffsetLeft
        '
        Me.lbSNOffsetLeft.AutoSize = True
        Me.lbSNOffsetLeft.Location = New System.Drawing.Point(12, 51)
        Me.lbSNOffsetLeft.Name = "lbSNOffsetLeft"
        Me.lbSNOffsetLeft.Size = New System.Drawing.Size(106, 13)
        Me.lbSNOffsetLeft.TabIndex = 27
        Me.lbSNOffsetLeft.Text = "Offset from the Left : "
        '
        'cbSNFontAlignment
        '
        Me.cbSNFontAlignment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSNFontAlignment.FormattingEnabled = True
        Me.cbSNFontAlignment.Items.AddRange(New Object() {"Left", "Center", "Right"})
        Me.cbSNFontAlignment.Location = New System.Drawing.Point(309, 17)
        Me.cbSNFontAlignment.Name = "cbSNFontAlignment"
        Me.cbSNFontAlignment.Size = New System.Drawing.Size(77, 21)
        Me.cbSNFontAlignment.TabIndex = 26
        '
        'cbSNFontBold
        '
        Me.cbSNFontBold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSNFontBold.FormattingEnabled = True
        Me.cbSNFontBold.Items.AddRange(New Object() {"Yes", "No"})
        Me.cbSNFontBold.Location = New System.Drawing.Point(166, 15)
        Me.cbSNFontBold.Name = "cbSNFontBold"
        Me.cbSNFontBold.Size = New System.Drawing.Size(47, 21)
        Me.cbSNFontBold.TabIndex = 25
        '
        'tbSNFontSize
        '
        Me.tbSNFontSize.Location = New System.Drawing.Point(69, 17)
        Me.tbSNFontSize.Name = "tbSNFontSize"
        Me.tbSNFontSize.Size = New System.Drawing.Size(33, 20)
        Me.tbSNFontSize.TabIndex = 24
        '
        'lbSNFontAlignment
        '
        Me.lbSNFontAlignment.AutoSize = True
        Me.lbSNFontAlignment.Location = New System.Drawing.Point(225, 20)
        Me.lbSNFontAlignment.Name = "lbSNFontAlignment"
        Me.lbSNFontAlignment.Size = New System.Drawing.Size(83, 13)
        Me.lbSNFontAlignment.TabIndex = 23
        Me.lbSNFontAlignment.Text = "Font Alignment :"
        '
        'lbSNFontBold
        '
        Me.lbSNFontBold.AutoSize = True
        Me.lbSNFontBold.Location = New System.Drawing.Point(108, 20)
        Me.lbSNFontBold.Name = "lbSNFontBold"
        Me.lbSNFontBold.Size = New System.Drawing.Size(58, 13)
        Me.lbSNFontBold.TabIndex = 22
        Me.lbSNFontBold.Text = "Font Bold :"
        '
        'lbSNFontSize
        '
        Me.lbSNFontSize.AutoSize = True
        Me.lbSNFontSize.Location = New System.Drawing.Point(12, 21)
        Me.lbSNFontSize.Name = "lbSNFontSize"
        Me.lbSNFontSize.Size = New System.Drawing.Size(57, 13)
        Me.lbSNFontSize.TabIndex = 21
        Me.lbSNFontSize.Text = "Font Size :"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(337, 357)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 12
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(419, 357)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'gbBC
        '
        Me.gbBC.Controls.Add(Me.tbBCOffsetTop)
        Me.gbBC.Controls.Add(Me.lbBCOffsetTop)
        Me.gbBC.Controls.Add(Me.tbBCOffsetLeft)
        Me.gbBC.Controls.Add(Me.lbBCOffsetLeft)
        Me.gbBC.Controls.Add(Me.cbBCFontAlignment)
        Me.gbBC.Controls.Add(Me.cbBCEnabled)
        Me.gbBC.Controls.Add(Me.tbBCFontSize)
        Me.gbBC.Controls.Add(Me.lbBCFontAlignment)
        Me.gbBC.Controls.Add(Me.lbBCEnabled)
        Me.gbBC.Controls.Add(Me.lbBCFontSize)
        Me.gbBC.Location = New System.Drawing.Point(419, 90)
        Me.gbBC.Name = "gbBC"
        Me.gbBC.Size = New System.Drawing.Size(398, 75)
        Me.gbBC.TabIndex = 31
        Me.gbBC.TabStop = False
        Me.gbBC.Text = "Barcode"
        '
        'tbBCOffsetTop
        '
        Me.tbBCOffsetTop.Location = New System.Drawing.Point(270, 48)
        Me.tbBCOffsetTop.Name = "tbBCOffsetTop"
        Me.tbBCOffsetTop.Size = New System.Drawing.Size(33, 20)
        Me.tbBCOffsetTop.TabIndex = 30
        '
        'lbBCOffsetTop
        '
        Me.lbBCOffsetTop.AutoSize = True
        Me.lbBCOffsetTop.Location = New System.Drawing.Point(163, 51)
        Me.lbBCOffsetTop.Name = "lbBCOffsetTop"
        Me.lbBCOffsetTop.Size = New System.Drawing.Size(104, 13)
        Me.lbBCOffsetTop.TabIndex = 29
        Me.lbBCOffsetTop.Text = "Offset from the Top :"
        '
        'tbBCOffsetLeft
        '
        Me.tbBCOffsetLeft.Location = New System.Drawing.Point(114, 47)
        Me.tbBCOffsetLeft.Name = "tbBCOffsetLeft"
        Me.tbBCOffsetLeft.Size = New System.Drawing.Size(33, 20)
        Me.tbBCOffsetLeft.TabIndex = 28
        '
        'lbBCOffsetLeft
        '
        Me.lbBCOffsetLeft.AutoSize = True
        Me.lbBCOffsetLeft.Location = New System.Drawing.Point(12, 51)
        Me.lbBCOffsetLeft.Name = "lbBCOffsetLeft"
        Me.lbBCOffsetLeft.Size = New System.Drawing.Size(106, 13)
        Me.lbBCOffsetLeft.TabIndex = 27
        Me.lbBCOffsetLeft.Text = "Offset from the Left : "
        '
        'cbBCFontAlignment
        '
        Me.cbBCFontAlignment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBCFontAlignment.FormattingEnabled = True
        Me.cbBCFontAlignment.Items.AddRange(New Object() {"Left", "Center", "Right"})
        Me.cbBCFontAlignment.Location = New System.Drawing.Point(309, 17)
        Me.cbBCFontAlignment.Name = "cbBCFontAlignment"
        Me.cbBCFontAlignment.Size = New System.Drawing.Size(77, 21)
        Me.cbBCFontAlignment.TabIndex = 26
        '
        'cbBCEnabled
        '
        Me.cbBCEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBCEnabled.FormattingEnabled = True
        Me.cbBCEnabled.Items.AddRange(New Object() {"Yes", "No"})
        Me.cbBCEnabled.Location = New System.Drawing.Point(71, 16)
        Me.cbBCEnabled.Name = "cbBCEnabled"
        Me.cbBCEnabled.Size = New System.Drawing.Size(47, 21)
        Me.cbBCEnabled.TabIndex = 25
        '
        'tbBCFontSize
        '
        Me.tbBCFontSize.Location = New System.Drawing.Point(186, 17)
        Me.tbBCFontSize.Name = "tbBCFontSize"
        Me.tbBCFontSize.Size = New System.Drawing.Size(33, 20)
        Me.tbBCFontSize.TabIndex = 24
        '
        'lbBCFontAlignment
        '
        Me.lbBCFontAlignment.AutoSize = True
        Me.lbBCFontAlignment.Location = New System.Drawing.Point(225, 20)
        Me.lbBCFontAlignment.Name = "lbBCFontAlignment"
        Me.lbBCFontAlignment.Size = New System.Drawing.Size(83, 13)
        Me.lbBCFontAlignment.TabIndex = 23
        Me.lbBCFontAlignment.Text = "Font Alignment :"
        '
        'lbBCEnabled
        '
        Me.lbBCEnabled.AutoSize = True
        Me.lbBCEnabled.Location = New System.Drawing.Point(13, 21)
        Me.lbBCEnabled.Name = "lbBCEnabled"
        Me.lbBCEnabled.Size = New System.Drawing.Size(52, 13)
        Me.lbBCEnabled.TabIndex = 22
        Me.lbBCEnabled.Text = "Enabled :"
        '
        'lbBCFontSize
        '
        Me.lbBCFontSize.AutoSize = True
        Me.lbBCFontSize.Location = New System.Drawing.Point(129, 21)
        Me.lbBCFontSize.Name = "lbBCFontSize"
        Me.lbBCFontSize.Size = New System.Drawing.Size(57, 13)
        Me.lbBCFontSize.TabIndex = 21
        Me.lbBCFontSize.Text = "Font Size :"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(564, 282)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(101, 23)
        Me.btnReset.TabIndex = 32
        Me.btnReset.Text = "Reset to Default"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'gbEx1
        '
        Me.gbEx1.Controls.Add(Me.tbEx1OffsetTop)
        Me.gbEx1.Controls.Add(Me.lbEx1OffsetTop)
        Me.gbEx1.Controls.Add(Me.tbEx1OffsetLeft)
        Me.gbEx1.Controls.Add(Me.lbEx1OffsetLeft)
        Me.gbEx1.Controls.Add(Me.cbEx1FontAlignment)
        Me.gbEx1.Controls.Add(Me.cbEx1FontBold)
        Me.gbEx1.Controls.Add(Me.tbEx1FontSize)
        Me.gbEx1.Controls.Add(Me.lbEx1FontAlignment)
        Me.gbEx1.Controls.Add(Me.lbEx1FontBold)
        Me.gbEx1.Controls.Add(Me.lbEx1FontSize)
        Me.gbEx1.Location = New System.Drawing.Point(419, 170)
        Me.gbEx1.Name = "gbEx1"
        Me.gbEx1.Size = New System.Drawing.Size(398, 87)
        Me.gbEx1.TabIndex = 33
        Me.gbEx1.TabStop = False
        Me.gbEx1.Text = "Extra Field"
        '
        'tbEx1OffsetTop
        '
        Me.tbEx1OffsetTop.Location = New System.Drawing.Point(270, 57)
        Me.tbEx1OffsetTop.Name = "tbEx1OffsetTop"
        Me.tbEx1OffsetTop.Size = New System.Drawing.Size(33, 20)
        Me.tbEx1OffsetTop.TabIndex = 20
        '
        'lbEx1OffsetTop
        '
        Me.lbEx1OffsetTop.AutoSize = True
        Me.lbEx1OffsetTop.Location = New System.Drawing.Point(163, 60)
        Me.lbEx1OffsetTop.Name = "lbEx1OffsetTop"
        Me.lbEx1OffsetTop.Size = New System.Drawing.Size(104, 13)
        Me.lbEx1OffsetTop.TabIndex = 19
        Me.lbEx1OffsetTop.Text = "Offset from the Top :"
        '
        'tbEx1OffsetLeft
        '
        Me.tbEx1OffsetLeft.Location = New System.Drawing.Point(114, 56)
        Me.tbEx1OffsetLeft.Name = "tbEx1OffsetLeft"
        Me.tbEx1OffsetLeft.Size = New System.Drawing.Size(33, 20)
        Me.tbEx1OffsetLeft.TabIndex = 18
        '
        'lbEx1OffsetLeft
        '
        Me.lbEx1OffsetLeft.AutoSize = True
        Me.lbEx1OffsetLeft.Location = New System.Drawing.Point(12, 60)
        Me.lbEx1OffsetLeft.Name = "lbEx1OffsetLeft"
        Me.lbEx1OffsetLeft.Size = New System.Drawing.Size(106, 13)
        Me.lbEx1OffsetLeft.TabIndex = 17
        Me.lbEx1OffsetLeft.Text = "Offset from the Left : "
        '
        'cbEx1FontAlignment
        '
        Me.cbEx1FontAlignment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEx1FontAlignment.FormattingEnabled = True
        Me.cbEx1FontAlignment.Items.AddRange(New Object() {"Left", "Center", "Right"})
        Me.cbEx1FontAlignment.Location = New System.Drawing.Point(309, 26)
        Me.cbEx1FontAlignment.Name = "cbEx1FontAlignment"
        Me.cbEx1FontAlignment.Size = New System.Drawing.Size(77, 21)
        Me.cbEx1FontAlignment.TabIndex = 16
        '
        'cbEx1FontBold
        '
        Me.cbEx1FontBold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEx1FontBold.FormattingEnabled = True
        Me.cbEx1FontBold.Items.AddRange(New Object() {"Yes", "No"})
        Me.cbEx1FontBold.Location = New System.Drawing.Point(166, 24)
        Me.cbEx1FontBold.Name = "cbEx1FontBold"
        Me.cbEx1FontBold.Size = New System.Drawing.Size(47, 21)
        Me.cbEx1FontBold.TabIndex = 15
        '
        'tbEx1FontSize
        '
        Me.tbEx1FontSize.Location = New System.Drawing.Point(69, 26)
        Me.tbEx1FontSize.Name = "tbEx1FontSize"
        Me.tbEx1FontSize.Size = New System.Drawing.Size(33, 20)
        Me.tbEx1FontSize.TabIndex = 14
        '
        'lbEx1FontAlignment
        '
        Me.lbEx1FontAlignment.AutoSize = True
        Me.lbEx1FontAlignment.Location = New System.Drawing.Point(225, 29)
        Me.lbEx1FontAlignment.Name = "lbEx1FontAlignment"
        Me.lbEx1FontAlignment.Size = New System.Drawing.Size(83, 13)
        Me.lbEx1FontAlignment.TabIndex = 13
        Me.lbEx1FontAlignment.Text = "Font Alignment :"
        '
        'lbEx1FontBold
        '
        Me.lbEx1FontBold.AutoSize = True
        Me.lbEx1FontBold.Location = New System.Drawing.Point(108, 29)
        Me.lbEx1FontBold.Name = "lbEx1FontBold"
        Me.lbEx1FontBold.Size = New System.Drawing.Size(58, 13)
        Me.lbEx1FontBold.TabIndex = 12
        Me.lbEx1FontBold.Text = "Font Bold :"
        '
        'lbEx1FontSize
        '
        Me.lbEx1FontSize.AutoSize = True
        Me.lbEx1FontSize.Location = New System.Drawing.Point(12, 30)
        Me.lbEx1FontSize.Name = "lbEx1FontSize"
        Me.lbEx1FontSize.Size = New System.Drawing.Size(57, 13)
        Me.lbEx1FontSize.TabIndex = 11
        Me.lbEx1FontSize.Text = "Font Size :"
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(828, 392)
        Me.Controls.Add(Me.gbEx1)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.gbBC)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.gbSN)
        Me.Controls.Add(Me.gbCompany)
        Me.Controls.Add(Me.gbName)
        Me.Controls.Add(Me.gbPrinterBadge)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettings"
        Me.Text = "Printer Settings"
        Me.gbPrinterBadge.ResumeLayout(False)
        Me.gbPrinterBadge.PerformLayout()
        Me.gbName.ResumeLayout(False)
        Me.gbName.PerformLayout()
        Me.gbCompany.ResumeLayout(False)
        Me.gbCompany.PerformLayout()
        Me.gbSN.ResumeLayout(False)
        Me.gbSN.PerformLayout()
        Me.gbBC.ResumeLayout(False)
        Me.gbBC.PerformLayout()
        Me.gbEx1.ResumeLayout(False)
        Me.gbEx1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbPrinterBadge As System.Windows.Forms.GroupBox
    Friend WithEvents gbName As System.Windows.Forms.GroupBox
    Friend WithEvents gbCompany As System.Windows.Forms.GroupBox
    Friend WithEvents gbSN As System.Windows.Forms.GroupBox
    Friend WithEvents tbPrinter As System.Windows.Forms.TextBox
    Friend WithEvents lbPrinter As System.Windows.Forms.Label
    Friend WithEvents tbBadgeHeight As System.Windows.Forms.TextBox
    Friend WithEvents tbBadgeWidth As System.Windows.Forms.TextBox
    Friend WithEvents lbBadgeHeight As System.Windows.Forms.Label
    Friend WithEvents lbBadgeWidth As System.Windows.Forms.Label
    Friend WithEvents lbNameFontSize As System.Windows.Forms.Label
    Friend WithEvents lbNameAlignment As System.Windows.Forms.Label
    Friend WithEvents lbNameBold As System.Windows.Forms.Label
    Friend WithEvents cbNameFontBold As System.Windows.Forms.ComboBox
    Friend WithEvents cbNameFontAlignment As System.Windows.Forms.ComboBox
    Friend WithEvents tbNameOffsetLeft As System.Windows.Forms.TextBox
    Friend WithEvents lbNameOffsetLeft As System.Windows.Forms.Label
    Friend WithEvents tbNameFontSize As System.Windows.Forms.TextBox
    Friend WithEvents tbNameOffsetTop As System.Windows.Forms.TextBox
    Friend WithEvents lbNameOffsetTop As System.Windows.Forms.Label
    Friend WithEvents tbCompanyOffsetTop As System.Windows.Forms.TextBox
    Friend WithEvents lbCompanyOffsetTop As System.Windows.Forms.Label
    Friend WithEvents tbCompanyOffsetLeft As System.Windows.Forms.TextBox
    Friend WithEvents lbCompanyOffsetLeft As System.Windows.Forms.Label
    Friend WithEvents cbCompanyFontAlignment As System.Windows.Forms.ComboBox
    Friend WithEvents cbCompanyFontBold As System.Windows.Forms.ComboBox
    Friend WithEvents tbCompanyFontSize As System.Windows.Forms.TextBox
    Friend WithEvents lbCompanyFontAlignment As System.Windows.Forms.Label
    Friend WithEvents lbCompanyFontBold As System.Windows.Forms.Label
    Friend WithEvents lbCompanyFontSize As System.Windows.Forms.Label
    Friend WithEvents tbSNOffsetTop As System.Windows.Forms.TextBox
    Friend WithEvents lbSNOffsetTop As System.Windows.Forms.Label
    Friend WithEvents tbSNOffsetLeft As System.Windows.Forms.TextBox
    Friend WithEvents lbSNOffsetLeft As System.Windows.Forms.Label
    Friend WithEvents cbSNFontAlignment As System.Windows.Forms.ComboBox
    Friend WithEvents cbSNFontBold As System.Windows.Forms.ComboBox
    Friend WithEvents tbSNFontSize As System.Windows.Forms.TextBox
    Friend WithEvents lbSNFontAlignment As System.Windows.Forms.Label
    Friend WithEvents lbSNFontBold As System.Windows.Forms.Label
    Friend WithEvents lbSNFontSize As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents gbBC As System.Windows.Forms.GroupBox
    Friend WithEvents tbBCOffsetTop As System.Windows.Forms.TextBox
    Friend WithEvents lbBCOffsetTop As System.Windows.Forms.Label
    Friend WithEvents tbBCOffsetLeft As System.Windows.Forms.TextBox
    Friend WithEvents lbBCOffsetLeft As System.Windows.Forms.Label
    Friend WithEvents cbBCFontAlignment As System.Windows.Forms.ComboBox
    Friend WithEvents cbBCEnabled As System.Windows.Forms.ComboBox
    Friend WithEvents tbBCFontSize As System.Windows.Forms.TextBox
    Friend WithEvents lbBCFontAlignment As System.Windows.Forms.Label
    Friend WithEvents lbBCEnabled As System.Windows.Forms.Label
    Friend WithEvents lbBCFontSize As System.Windows.Forms.Label
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents gbEx1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbEx1OffsetTop As System.Windows.Forms.TextBox
    Friend WithEvents lbEx1OffsetTop As System.Windows.Forms.Label
    Friend WithEvents tbEx1OffsetLeft As System.Windows.Forms.TextBox
    Friend WithEvents lbEx1OffsetLeft As System.Windows.Forms.Label
    Friend WithEvents cbEx1FontAlignment As System.Windows.Forms.ComboBox
    Friend WithEvents cbEx1FontBold As System.Windows.Forms.ComboBox
    Friend WithEvents tbEx1FontSize As System.Windows.Forms.TextBox
    Friend WithEvents lbEx1FontAlignment As System.Windows.Forms.Label
    Friend WithEvents lbEx1FontBold As System.Windows.Forms.Label
    Friend WithEvents lbEx1FontSize As System.Windows.Forms.Label
End Class
