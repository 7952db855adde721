Partial Public Class RGB2Hex
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btnConvert As System.Windows.Forms.Button
    Friend WithEvents lblRed As System.Windows.Forms.Label
    Friend WithEvents lblGreen As System.Windows.Forms.Label
    Friend WithEvents lblBlue As System.Windows.Forms.Label
    Friend WithEvents txtRed As System.Windows.Forms.TextBox
    Friend WithEvents txtGreen As System.Windows.Forms.TextBox
    Friend WithEvents txtBlue As System.Windows.Forms.TextBox
    Friend WithEvents txtHex As System.Windows.Forms.TextBox
    Friend WithEvents lblHex As System.Windows.Forms.Label
    Friend WithEvents stbStatus As System.Windows.Forms.StatusBar
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMainMenu As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents pnlProof As System.Windows.Forms.Panel
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents tbcConverters As System.Windows.Forms.TabControl
    Friend WithEvents tbpRGB2Hex As System.Windows.Forms.TabPage
    Friend WithEvents tbpHex2RGB As System.Windows.Forms.TabPage
    Friend WithEvents txtGreen2 As System.Windows.Forms.TextBox
    Friend WithEvents txtRed2 As System.Windows.Forms.TextBox
    Friend WithEvents pnlProof2 As System.Windows.Forms.Panel
    Friend WithEvents lblGreen2 As System.Windows.Forms.Label
    Friend WithEvents lblRed2 As System.Windows.Forms.Label
    Friend WithEvents btnConvert2 As System.Windows.Forms.Button
    Friend WithEvents txtHex2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBlue2 As System.Windows.Forms.TextBox
    Friend WithEvents lblHex2 As System.Windows.Forms.Label
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents tmrSplash As System.Windows.Forms.Timer
    Friend WithEvents lblBlue2 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RGB2Hex))
        Me.btnConvert = New System.Windows.Forms.Button()
        Me.lblRed = New System.Windows.Forms.Label()
        Me.lblGreen = New System.Windows.Forms.Label()
        Me.lblBlue = New System.Windows.Forms.Label()
        Me.txtRed = New System.Windows.Forms.TextBox()
        Me.txtGreen = New System.Windows.Forms.TextBox()
        Me.txtBlue = New System.Windows.Forms.TextBox()
        Me.txtHex = New System.Windows.Forms.TextBox()
        Me.lblHex = New System.Windows.Forms.Label()
        Me.stbStatus = New System.Windows.Forms.StatusBar()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuMainMenu = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.pnlProof = New System.Windows.Forms.Panel()
        Me.tbcConverters = New System.Windows.Forms.TabControl()
        Me.tbpRGB2Hex = New System.Windows.Forms.TabPage()
        Me.tbpHex2RGB = New System.Windows.Forms.TabPage()
        Me.txtGreen2 = New System.Windows.Forms.TextBox()
        Me.txtRed2 = New System.Windows.Forms.TextBox()
        Me.pnlProof2 = New System.Windows.Forms.Panel()
        Me.lblGreen2 = New System.Windows.Forms.Label()
        Me.lblRed2 = New System.Windows.Forms.Label()
        Me.btnConvert2 = New System.Windows.Forms.Button()
        Me.txtHex2 = New System.Windows.Forms.TextBox()
        Me.txtBlue2 = New System.Windows.Forms.TextBox()
        Me.lblHex2 = New System.Windows.Forms.Label()
        Me.lblBlue2 = New System.Windows.Forms.Label()
        Me.tmrSplash = New System.Windows.Forms.Timer(Me.components)
        Me.tbcConverters.SuspendLayout()
        Me.tbpRGB2Hex.SuspendLayout()
        Me.tbpHex2RGB.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnConvert
        '
        Me.btnConvert.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConvert.Location = New System.Drawing.Point(80, 104)
        Me.btnConvert.Name = "btnConvert"
        Me.btnConvert.Size = New System.Drawing.Size(75, 23)
        Me.btnConvert.TabIndex = 4
        Me.btnConvert.Text = "Convert"
        Me.btnConvert.UseVisualStyleBackColor = False
        '
        'lblRed
        '
        Me.lblRed.BackColor = System.Drawing.Color.Red
        Me.lblRed.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRed.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblRed.Location = New System.Drawing.Point(8, 8)
        Me.lblRed.Name = "lblRed"
        Me.lblRed.Size = New System.Drawing.Size(216, 23)
        Me.lblRed.TabIndex = 11
        Me.lblRed.Text = "Red"
        Me.lblRed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGreen
        '
        Me.lblGreen.BackColor = System.Drawing.Color.Green
        Me.lblGreen.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGreen.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblGreen.Location = New System.Drawing.Point(8, 40)
        Me.lblGreen.Name = "lblGreen"
        Me.lblGreen.Size = New System.Drawing.Size(216, 23)
        Me.lblGreen.TabIndex = 12
        Me.lblGreen.Text = "Green"
        Me.lblGreen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBlue
        '
        Me.lblBlue.BackColor = System.Drawing.Color.Blue
        Me.lblBlue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlue.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblBlue.Location = New System.Drawing.Point(8, 72)
        Me.lblBlue.Name = "lblBlue"
        Me.lblBlue.Size = New System.Drawing.Size(216, 23)
        Me.lblBlue.TabIndex = 13
        Me.lblBlue.Text = "Blue"
        Me.lblBlue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRed
        '
        Me.txtRed.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtRed.Location = New System.Drawing.Point(80, 9)
        Me.txtRed.MaxLength = 3
        Me.txtRed.Name = "txtRed"
        Me.txtRed.Size = New System.Drawing.Size(72, 21)
        Me.txtRed.TabIndex = 1
        '
        'txtGreen
        '
        Me.txtGreen.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGreen.Location = New System.Drawing.Point(80, 41)
        Me.txtGreen.MaxLength = 3
        Me.txtGreen.Name = "txtGreen"
        Me.txtGreen.Size = New System.Drawing.Size(72, 21)
        Me.txtGreen.TabIndex = 2
        '
        'txtBlue
        '
        Me.txtBlue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBlue.Location = New System.Drawing.Point(80, 73)
        Me.txtBlue.MaxLength = 3
        Me.txtBlue.Name = "txtBlue"
        Me.txtBlue.Size = New System.Drawing.Size(72, 21)
        Me.txtBlue.TabIndex = 3
        '
        'txtHex
        '
        Me.txtHex.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHex.Location = New System.Drawing.Point(80, 137)
        Me.txtHex.MaxLength = 7
        Me.txtHex.Name = "txtHex"
        Me.txtHex.ReadOnly = True
        Me.txtHex.Size = New System.Drawing.Size(72, 21)
        Me.txtHex.TabIndex = 5
        '
        'lblHex
        '
        Me.lblHex.BackColor = System.Drawing.Color.Black
        Me.lblHex.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHex.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblHex.Location = New System.Drawing.Point(8, 136)
        Me.lblHex.Name = "lblHex"
        Me.lblHex.Size = New System.Drawing.Size(216, 23)
        Me.lblHex.TabIndex = 14
        Me.lblHex.Text = "Hex"
        Me.lblHex.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stbStatus
        '
        Me.stbStatus.Location = New System.Drawing.Point(0, 241)
        Me.stbStatus.Name = "stbStatus"
        Me.stbStatus.Size = New System.Drawing.Size(264, 16)
        Me.stbStatus.TabIndex = 9
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMainMenu, Me.MenuItem4})
        '
        'mnuMainMenu
        '
        Me.mnuMainMenu.Index = 0
        Me.mnuMainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem1, Me.MenuItem2})
        Me.mnuMainMenu.Text = "&File"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Text = "&Clear"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Text = "-"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 2
        Me.MenuItem2.Text = "E&xit"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem5})
        Me.MenuItem4.Text = "&Help"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 0
        Me.MenuItem5.Text = "&About"
        '
        'pnlProof
        '
        Me.pnlProof.BackColor = System.Drawing.SystemColors.Control
        Me.pnlProof.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlProof.Location = New System.Drawing.Point(48, 168)
        Me.pnlProof.Name = "pnlProof"
        Me.pnlProof.Size = New System.Drawing.Size(136, 32)
        Me.pnlProof.TabIndex = 15
        '
        'tbcConverters
        '
        Me.tbcConverters.Controls.Add(Me.tbpRGB2Hex)
        Me.tbcConverters.Controls.Add(Me.tbpHex2RGB)
        Me.tbcConverters.Location = New System.Drawing.Point(8, 8)
        Me.tbcConverters.Name = "tbcConverters"
        Me.tbcConverters.SelectedIndex = 0
        Me.tbcConverters.Size = New System.Drawing.Size(248, 232)
        Me.tbcConverters.TabIndex = 0
        '
        'tbpRGB2Hex
        '
        Me.tbpRGB2Hex.Controls.Add(Me.txtGreen)
        Me.tbpRGB2Hex.Controls.Add(Me.txtRed)
        Me.tbpRGB2Hex.Controls.Add(Me.lblGreen)
        Me.tbpRGB2Hex.Controls.Add(Me.lblRed)
        Me.tbpRGB2Hex.Controls.Add(Me.btnConvert)
        Me.tbpRGB2Hex.Controls.Add(Me.pnlProof)
        Me.tbpRGB2Hex.Controls.Add(Me.txtHex)
        Me.tbpRGB2Hex.Controls.Add(Me.txtBlue)
        Me.tbpRGB2Hex.Controls.Add(Me.lblHex)
        Me.tbpRGB2Hex.Controls.Add(Me.lblBlue)
        Me.tbpRGB2Hex.Location = New System.Drawing.Point(4, 22)
        Me.tbpRGB2Hex.Name = "tbpRGB2Hex"
        Me.tbpRGB2Hex.Size = New System.Drawing.Size(240, 206)
        Me.tbpRGB2Hex.TabIndex = 0
        Me.tbpRGB2Hex.Text = "RGB 2 Hex"
        '
        'tbpHex2RGB
        '
        Me.tbpHex2RGB.Controls.Add(Me.txtGreen2)
        Me.tbpHex2RGB.Controls.Add(Me.txtRed2)
        Me.tbpHex2RGB.Controls.Add(Me.pnlProof2)
        Me.tbpHex2RGB.Controls.Add(Me.lblGreen2)
        Me.tbpHex2RGB.Controls.Add(Me.lblRed2)
        Me.tbpHex2RGB.Controls.Add(Me.btnConvert2)
        Me.tbpHex2RGB.Controls.Add(Me.txtHex2)
        Me.tbpHex2RGB.Controls.Add(Me.txtBlue2)
        Me.tbpHex2RGB.Controls.Add(Me.lblHex2)
        Me.tbpHex2RGB.Controls.Add(Me.lblBlue2)
        Me.tbpHex2RGB.Location = New System.Drawing.Point(4, 22)
        Me.tbpHex2RGB.Name = "tbpHex2RGB"
        Me.tbpHex2RGB.Size = New System.Drawing.Size(240, 206)
        Me.tbpHex2RGB.TabIndex = 1
        Me.tbpHex2RGB.Text = "Hex 2 RGB"
        '
        'txtGreen2
        '
        Me.txtGreen2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGreen2.Location = New System.Drawing.Point(80, 105)
        Me.txtGreen2.MaxLength = 3
        Me.txtGreen2.Name = "txtGreen2"
        Me.txtGreen2.ReadOnly = True
        Me.txtGreen2.Size = New System.Drawing.Size(72, 21)
        Me.txtGreen2.TabIndex = 9
        '
        'txtRed2
        '
        Me.txtRed2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRed2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtRed2.Location = New System.Drawing.Point(80, 73)
        Me.txtRed2.MaxLength = 3
        Me.txtRed2.Name = "txtRed2"
        Me.txtRed2.ReadOnly = True
        Me.txtRed2.Size = New System.Drawing.Size(72, 21)
        Me.txtRed2.TabIndex = 8
        '
        'pnlProof2
        '
        Me.pnlProof2.BackColor = System.Drawing.SystemColors.Control
        Me.pnlProof2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlProof2.Location = New System.Drawing.Point(48, 168)
        Me.pnlProof2.Name = "pnlProof2"
        Me.pnlProof2.Size = New System.Drawing.Size(136, 32)
        Me.pnlProof2.TabIndex = 20
        '
        'lblGreen2
        '
        Me.lblGreen2.BackColor = System.Drawing.Color.Green
        Me.lblGreen2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGreen2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblGreen2.Location = New System.Drawing.Point(8, 104)
        Me.lblGreen2.Name = "lblGreen2"
        Me.lblGreen2.Size = New System.Drawing.Size(216, 23)
        Me.lblGreen2.TabIndex = 18
        Me.lblGreen2.Text = "Green"
        Me.lblGreen2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRed2
        '
        Me.lblRed2.BackColor = System.Drawing.Color.Red
        Me.lblRed2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRed2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblRed2.Location = New System.Drawing.Point(8, 72)
        Me.lblRed2.Name = "lblRed2"
        Me.lblRed2.Size = New System.Drawing.Size(216, 23)
        Me.lblRed2.TabIndex = 17
        Me.lblRed2.Text = "Red"
        Me.lblRed2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnConvert2
        '
        Me.btnConvert2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConvert2.Location = New System.Drawing.Point(80, 40)
        Me.btnConvert2.Name = "btnConvert2"
        Me.btnConvert2.Size = New System.Drawing.Size(75, 23)
        Me.btnConvert2.TabIndex = 7
        Me.btnConvert2.Text = "Convert"
        Me.btnConvert2.UseVisualStyleBackColor = False
        '
        'txtHex2
        '
        Me.txtHex2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHex2.Location = New System.Drawing.Point(80, 9)
        Me.txtHex2.MaxLength = 7
        Me.txtHex2.Name = "txtHex2"
        Me.txtHex2.Size = New System.Drawing.Size(72, 21)
        Me.txtHex2.TabIndex = 6
        '
        'txtBlue2
        '
        Me.txtBlue2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBlue2.Location = New System.Drawing.Point(80, 137)
        Me.txtBlue2.MaxLength = 3
        Me.txtBlue2.Name = "txtBlue2"
        Me.txtBlue2.ReadOnly = True
        Me.txtBlue2.Size = New System.Drawing.Size(72, 21)
        Me.txtBlue2.TabIndex = 10
        '
        'lblHex2
        '
        Me.lblHex2.BackColor = System.Drawing.Color.Black
        Me.lblHex2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHex2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblHex2.Location = New System.Drawing.Point(8, 8)
        Me.lblHex2.Name = "lblHex2"
        Me.lblHex2.Size = New System.Drawing.Size(216, 23)
        Me.lblHex2.TabIndex = 16
        Me.lblHex2.Text = "Hex"
        Me.lblHex2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBlue2
        '
        Me.lblBlue2.BackColor = System.Drawing.Color.Blue
        Me.lblBlue2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlue2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblBlue2.Location = New System.Drawing.Point(8, 136)
        Me.lblBlue2.Name = "lblBlue2"
        Me.lblBlue2.Size = New System.Drawing.Size(216, 23)
        Me.lblBlue2.TabIndex = 19
        Me.lblBlue2.Text = "Blue"
        Me.lblBlue2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrSplash
        '
        Me.tmrSplash.Interval = 3000
        '
        'RGB2Hex
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(264, 257)
        Me.Controls.Add(Me.tbcConverters)
        Me.Controls.Add(Me.stbStatus)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "RGB2Hex"
        Me.Text = "RGB 2 Hex Converter"
        Me.tbcConverters.ResumeLayout(False)
        Me.tbpRGB2Hex.ResumeLayout(False)
        Me.tbpRGB2Hex.PerformLayout()
        Me.tbpHex2RGB.ResumeLayout(False)
        Me.tbpHex2RGB.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
