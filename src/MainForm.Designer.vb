<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SKMainMenu = New System.Windows.Forms.MainMenu(Me.components)
        Me.DtpServerDate = New System.Windows.Forms.DateTimePicker()
        Me.DtpFrDate = New System.Windows.Forms.DateTimePicker()
        Me.DtpToDate = New System.Windows.Forms.DateTimePicker()
        Me.lbllicense = New System.Windows.Forms.Label()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.lblUserCode = New System.Windows.Forms.Label()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.MenuItem22 = New System.Windows.Forms.MenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Picture1 = New System.Windows.Forms.Panel()
        Me.DtpFinancialYearFrDate = New System.Windows.Forms.DateTimePicker()
        Me.DtpFinancialYearToDate = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtLicenseKey = New System.Windows.Forms.TextBox()
        Me.Picture1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SKMainMenu
        '
        Me.SKMainMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        'DtpServerDate
        '
        Me.DtpServerDate.CalendarTitleForeColor = System.Drawing.SystemColors.Window
        Me.DtpServerDate.CustomFormat = "dd/MMM/yyyy"
        Me.DtpServerDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpServerDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpServerDate.Location = New System.Drawing.Point(679, 490)
        Me.DtpServerDate.Name = "DtpServerDate"
        Me.DtpServerDate.Size = New System.Drawing.Size(90, 20)
        Me.DtpServerDate.TabIndex = 87
        Me.DtpServerDate.Visible = False
        '
        'DtpFrDate
        '
        Me.DtpFrDate.CalendarTitleForeColor = System.Drawing.SystemColors.Window
        Me.DtpFrDate.CustomFormat = "dd/MMM/yyyy"
        Me.DtpFrDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpFrDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpFrDate.Location = New System.Drawing.Point(94, 233)
        Me.DtpFrDate.Name = "DtpFrDate"
        Me.DtpFrDate.Size = New System.Drawing.Size(90, 20)
        Me.DtpFrDate.TabIndex = 37
        Me.DtpFrDate.Visible = False
        '
        'DtpToDate
        '
        Me.DtpToDate.CalendarTitleForeColor = System.Drawing.SystemColors.Window
        Me.DtpToDate.CustomFormat = "dd/MMM/yyyy"
        Me.DtpToDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpToDate.Location = New System.Drawing.Point(190, 233)
        Me.DtpToDate.Name = "DtpToDate"
        Me.DtpToDate.Size = New System.Drawing.Size(90, 20)
        Me.DtpToDate.TabIndex = 38
        Me.DtpToDate.Visible = False
        '
        'lbllicense
        '
        Me.lbllicense.AutoSize = True
        Me.lbllicense.BackColor = System.Drawing.Color.Transparent
        Me.lbllicense.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllicense.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbllicense.Location = New System.Drawing.Point(87, 119)
        Me.lbllicense.Name = "lbllicense"
        Me.lbllicense.Size = New System.Drawing.Size(87, 22)
        Me.lbllicense.TabIndex = 35
        Me.lbllicense.Text = "License : "
        Me.lbllicense.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDateTime
        '
        Me.lblDateTime.AutoSize = True
        Me.lblDateTime.BackColor = System.Drawing.Color.Transparent
        Me.lblDateTime.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.Blue
        Me.lblDateTime.Location = New System.Drawing.Point(88, 104)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(0, 22)
        Me.lblDateTime.TabIndex = 33
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUserCode
        '
        Me.lblUserCode.BackColor = System.Drawing.Color.Transparent
        Me.lblUserCode.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserCode.ForeColor = System.Drawing.Color.Blue
        Me.lblUserCode.Location = New System.Drawing.Point(88, 79)
        Me.lblUserCode.Name = "lblUserCode"
        Me.lblUserCode.Size = New System.Drawing.Size(121, 23)
        Me.lblUserCode.TabIndex = 32
        Me.lblUserCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUserCode.Visible = False
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.BackColor = System.Drawing.Color.Transparent
        Me.lblUserName.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserName.ForeColor = System.Drawing.Color.Blue
        Me.lblUserName.Location = New System.Drawing.Point(88, 104)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(0, 22)
        Me.lblUserName.TabIndex = 31
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "1627.ico")
        Me.ImageList1.Images.SetKeyName(1, "FACE03.ICO")
        Me.ImageList1.Images.SetKeyName(2, "TRFFC19B.ICO")
        Me.ImageList1.Images.SetKeyName(3, "MSGBOX01.ICO")
        Me.ImageList1.Images.SetKeyName(4, "groupH.ico")
        Me.ImageList1.Images.SetKeyName(5, "close.ico")
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = -1
        Me.MenuItem22.Text = ""
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 50
        '
        'Picture1
        '
        Me.Picture1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Picture1.BackColor = System.Drawing.SystemColors.Control
        Me.Picture1.BackgroundImage = CType(resources.GetObject("Picture1.BackgroundImage"), System.Drawing.Image)
        Me.Picture1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture1.Controls.Add(Me.DtpFinancialYearFrDate)
        Me.Picture1.Controls.Add(Me.DtpFinancialYearToDate)
        Me.Picture1.Controls.Add(Me.DtpToDate)
        Me.Picture1.Controls.Add(Me.DtpFrDate)
        Me.Picture1.Controls.Add(Me.lbllicense)
        Me.Picture1.Controls.Add(Me.lblDateTime)
        Me.Picture1.Controls.Add(Me.lblUserCode)
        Me.Picture1.Controls.Add(Me.lblUserName)
        Me.Picture1.Controls.Add(Me.Label3)
        Me.Picture1.Controls.Add(Me.Label6)
        Me.Picture1.Controls.Add(Me.DtpServerDate)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Location = New System.Drawing.Point(-80, -59)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(1309, 312)
        Me.Picture1.TabIndex = 1
        Me.Picture1.TabStop = True
        '
        'DtpFinancialYearFrDate
        '
        Me.DtpFinancialYearFrDate.CalendarTitleForeColor = System.Drawing.SystemColors.Window
        Me.DtpFinancialYearFrDate.CustomFormat = "dd/MMM/yyyy"
        Me.DtpFinancialYearFrDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpFinancialYearFrDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpFinancialYearFrDate.Location = New System.Drawing.Point(710, 341)
        Me.DtpFinancialYearFrDate.Name = "DtpFinancialYearFrDate"
        Me.DtpFinancialYearFrDate.Size = New System.Drawing.Size(90, 20)
        Me.DtpFinancialYearFrDate.TabIndex = 89
        Me.DtpFinancialYearFrDate.Visible = False
        '
        'DtpFinancialYearToDate
        '
        Me.DtpFinancialYearToDate.CalendarTitleForeColor = System.Drawing.SystemColors.Window
        Me.DtpFinancialYearToDate.CustomFormat = "dd/MMM/yyyy"
        Me.DtpFinancialYearToDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpFinancialYearToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpFinancialYearToDate.Location = New System.Drawing.Point(609, 225)
        Me.DtpFinancialYearToDate.Name = "DtpFinancialYearToDate"
        Me.DtpFinancialYearToDate.Size = New System.Drawing.Size(90, 20)
        Me.DtpFinancialYearToDate.TabIndex = 88
        Me.DtpFinancialYearToDate.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(352, 351)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(243, 32)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "ACCOUNTS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(59, 213)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(10, 10)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Label1"
        '
        'TxtLicenseKey
        '
        Me.TxtLicenseKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtLicenseKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLicenseKey.Location = New System.Drawing.Point(3, 9)
        Me.TxtLicenseKey.Name = "TxtLicenseKey"
        Me.TxtLicenseKey.Size = New System.Drawing.Size(1005, 26)
        Me.TxtLicenseKey.TabIndex = 3
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.NORLAZO.My.Resources.Resources._30
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1008, 36)
        Me.Controls.Add(Me.TxtLicenseKey)
        Me.Controls.Add(Me.Picture1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Menu = Me.SKMainMenu
        Me.MinimizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "mainform"
        Me.Text = "SKLICENSEKEY"
        Me.Picture1.ResumeLayout(False)
        Me.Picture1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SKMainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents DtpServerDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents DtpFrDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents DtpToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbllicense As System.Windows.Forms.Label
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents lblUserCode As System.Windows.Forms.Label
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Public WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Picture1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DtpFinancialYearToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents DtpFinancialYearFrDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtLicenseKey As System.Windows.Forms.TextBox

End Class
