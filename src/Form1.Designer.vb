Imports System.Drawing.Imaging


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.picvalue = New System.Windows.Forms.PictureBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Textbox9 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.original = New System.Windows.Forms.PictureBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.picGraph = New System.Windows.Forms.PictureBox
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox7 = New System.Windows.Forms.ListBox
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.ListBox9 = New System.Windows.Forms.ListBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.ListBox8 = New System.Windows.Forms.ListBox
        Me.Picdiff = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.ListBox10 = New System.Windows.Forms.ListBox
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.AccessibleDescription = resources.GetString("Panel2.AccessibleDescription")
        Me.Panel2.AccessibleName = resources.GetString("Panel2.AccessibleName")
        Me.Panel2.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
        Me.Panel2.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel2.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Dock = CType(resources.GetObject("Panel2.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel2.Enabled = CType(resources.GetObject("Panel2.Enabled"), Boolean)
        Me.Panel2.Font = CType(resources.GetObject("Panel2.Font"), System.Drawing.Font)
        Me.Panel2.ImeMode = CType(resources.GetObject("Panel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel2.Location = CType(resources.GetObject("Panel2.Location"), System.Drawing.Point)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = CType(resources.GetObject("Panel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel2.Size = CType(resources.GetObject("Panel2.Size"), System.Drawing.Size)
        Me.Panel2.TabIndex = CType(resources.GetObject("Panel2.TabIndex"), Integer)
        Me.Panel2.Text = resources.GetString("Panel2.Text")
        Me.Panel2.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = resources.GetString("Label12.AccessibleDescription")
        Me.Label12.AccessibleName = resources.GetString("Label12.AccessibleName")
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = resources.GetString("Label13.AccessibleDescription")
        Me.Label13.AccessibleName = resources.GetString("Label13.AccessibleName")
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = resources.GetString("Label11.AccessibleDescription")
        Me.Label11.AccessibleName = resources.GetString("Label11.AccessibleName")
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Me.Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = resources.GetString("Label10.AccessibleDescription")
        Me.Label10.AccessibleName = resources.GetString("Label10.AccessibleName")
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = resources.GetString("Button1.AccessibleDescription")
        Me.Button1.AccessibleName = resources.GetString("Button1.AccessibleName")
        Me.Button1.Anchor = CType(resources.GetObject("Button1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Dock = CType(resources.GetObject("Button1.Dock"), System.Windows.Forms.DockStyle)
        Me.Button1.Enabled = CType(resources.GetObject("Button1.Enabled"), Boolean)
        Me.Button1.FlatStyle = CType(resources.GetObject("Button1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button1.Font = CType(resources.GetObject("Button1.Font"), System.Drawing.Font)
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = CType(resources.GetObject("Button1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button1.ImageIndex = CType(resources.GetObject("Button1.ImageIndex"), Integer)
        Me.Button1.ImeMode = CType(resources.GetObject("Button1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button1.Location = CType(resources.GetObject("Button1.Location"), System.Drawing.Point)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = CType(resources.GetObject("Button1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button1.Size = CType(resources.GetObject("Button1.Size"), System.Drawing.Size)
        Me.Button1.TabIndex = CType(resources.GetObject("Button1.TabIndex"), Integer)
        Me.Button1.Text = resources.GetString("Button1.Text")
        Me.Button1.TextAlign = CType(resources.GetObject("Button1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button1.Visible = CType(resources.GetObject("Button1.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'TextBox2
        '
        Me.TextBox2.AccessibleDescription = resources.GetString("TextBox2.AccessibleDescription")
        Me.TextBox2.AccessibleName = resources.GetString("TextBox2.AccessibleName")
        Me.TextBox2.Anchor = CType(resources.GetObject("TextBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.AutoSize = CType(resources.GetObject("TextBox2.AutoSize"), Boolean)
        Me.TextBox2.BackgroundImage = CType(resources.GetObject("TextBox2.BackgroundImage"), System.Drawing.Image)
        Me.TextBox2.Dock = CType(resources.GetObject("TextBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox2.Enabled = CType(resources.GetObject("TextBox2.Enabled"), Boolean)
        Me.TextBox2.Font = CType(resources.GetObject("TextBox2.Font"), System.Drawing.Font)
        Me.TextBox2.ImeMode = CType(resources.GetObject("TextBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox2.Location = CType(resources.GetObject("TextBox2.Location"), System.Drawing.Point)
        Me.TextBox2.MaxLength = CType(resources.GetObject("TextBox2.MaxLength"), Integer)
        Me.TextBox2.Multiline = CType(resources.GetObject("TextBox2.Multiline"), Boolean)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = CType(resources.GetObject("TextBox2.PasswordChar"), Char)
        Me.TextBox2.RightToLeft = CType(resources.GetObject("TextBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox2.ScrollBars = CType(resources.GetObject("TextBox2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox2.Size = CType(resources.GetObject("TextBox2.Size"), System.Drawing.Size)
        Me.TextBox2.TabIndex = CType(resources.GetObject("TextBox2.TabIndex"), Integer)
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        Me.TextBox2.TextAlign = CType(resources.GetObject("TextBox2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox2.Visible = CType(resources.GetObject("TextBox2.Visible"), Boolean)
        Me.TextBox2.WordWrap = CType(resources.GetObject("TextBox2.WordWrap"), Boolean)
        '
        'picvalue
        '
        Me.picvalue.AccessibleDescription = resources.GetString("picvalue.AccessibleDescription")
        Me.picvalue.AccessibleName = resources.GetString("picvalue.AccessibleName")
        Me.picvalue.Anchor = CType(resources.GetObject("picvalue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.picvalue.BackgroundImage = CType(resources.GetObject("picvalue.BackgroundImage"), System.Drawing.Image)
        Me.picvalue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picvalue.Dock = CType(resources.GetObject("picvalue.Dock"), System.Windows.Forms.DockStyle)
        Me.picvalue.Enabled = CType(resources.GetObject("picvalue.Enabled"), Boolean)
        Me.picvalue.Font = CType(resources.GetObject("picvalue.Font"), System.Drawing.Font)
        Me.picvalue.Image = CType(resources.GetObject("picvalue.Image"), System.Drawing.Image)
        Me.picvalue.ImeMode = CType(resources.GetObject("picvalue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.picvalue.Location = CType(resources.GetObject("picvalue.Location"), System.Drawing.Point)
        Me.picvalue.Name = "picvalue"
        Me.picvalue.RightToLeft = CType(resources.GetObject("picvalue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.picvalue.Size = CType(resources.GetObject("picvalue.Size"), System.Drawing.Size)
        Me.picvalue.SizeMode = CType(resources.GetObject("picvalue.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.picvalue.TabIndex = CType(resources.GetObject("picvalue.TabIndex"), Integer)
        Me.picvalue.TabStop = False
        Me.picvalue.Text = resources.GetString("picvalue.Text")
        Me.picvalue.Visible = CType(resources.GetObject("picvalue.Visible"), Boolean)
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        Me.MainMenu1.RightToLeft = CType(resources.GetObject("MainMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3})
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(resources.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Shortcut = CType(resources.GetObject("MenuItem2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem2.ShowShortcut = CType(resources.GetObject("MenuItem2.ShowShortcut"), Boolean)
        Me.MenuItem2.Text = resources.GetString("MenuItem2.Text")
        Me.MenuItem2.Visible = CType(resources.GetObject("MenuItem2.Visible"), Boolean)
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
        '
        'Panel3
        '
        Me.Panel3.AccessibleDescription = resources.GetString("Panel3.AccessibleDescription")
        Me.Panel3.AccessibleName = resources.GetString("Panel3.AccessibleName")
        Me.Panel3.Anchor = CType(resources.GetObject("Panel3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel3.AutoScroll = CType(resources.GetObject("Panel3.AutoScroll"), Boolean)
        Me.Panel3.AutoScrollMargin = CType(resources.GetObject("Panel3.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel3.AutoScrollMinSize = CType(resources.GetObject("Panel3.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Controls.Add(Me.TextBox4)
        Me.Panel3.Controls.Add(Me.TextBox3)
        Me.Panel3.Dock = CType(resources.GetObject("Panel3.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel3.Enabled = CType(resources.GetObject("Panel3.Enabled"), Boolean)
        Me.Panel3.Font = CType(resources.GetObject("Panel3.Font"), System.Drawing.Font)
        Me.Panel3.ImeMode = CType(resources.GetObject("Panel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel3.Location = CType(resources.GetObject("Panel3.Location"), System.Drawing.Point)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = CType(resources.GetObject("Panel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel3.Size = CType(resources.GetObject("Panel3.Size"), System.Drawing.Size)
        Me.Panel3.TabIndex = CType(resources.GetObject("Panel3.TabIndex"), Integer)
        Me.Panel3.Text = resources.GetString("Panel3.Text")
        Me.Panel3.Visible = CType(resources.GetObject("Panel3.Visible"), Boolean)
        '
        'Button4
        '
        Me.Button4.AccessibleDescription = resources.GetString("Button4.AccessibleDescription")
        Me.Button4.AccessibleName = resources.GetString("Button4.AccessibleName")
        Me.Button4.Anchor = CType(resources.GetObject("Button4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.Dock = CType(resources.GetObject("Button4.Dock"), System.Windows.Forms.DockStyle)
        Me.Button4.Enabled = CType(resources.GetObject("Button4.Enabled"), Boolean)
        Me.Button4.FlatStyle = CType(resources.GetObject("Button4.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button4.Font = CType(resources.GetObject("Button4.Font"), System.Drawing.Font)
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = CType(resources.GetObject("Button4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button4.ImageIndex = CType(resources.GetObject("Button4.ImageIndex"), Integer)
        Me.Button4.ImeMode = CType(resources.GetObject("Button4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button4.Location = CType(resources.GetObject("Button4.Location"), System.Drawing.Point)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = CType(resources.GetObject("Button4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button4.Size = CType(resources.GetObject("Button4.Size"), System.Drawing.Size)
        Me.Button4.TabIndex = CType(resources.GetObject("Button4.TabIndex"), Integer)
        Me.Button4.Text = resources.GetString("Button4.Text")
        Me.Button4.TextAlign = CType(resources.GetObject("Button4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button4.Visible = CType(resources.GetObject("Button4.Visible"), Boolean)
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = resources.GetString("Button2.AccessibleDescription")
        Me.Button2.AccessibleName = resources.GetString("Button2.AccessibleName")
        Me.Button2.Anchor = CType(resources.GetObject("Button2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.Dock = CType(resources.GetObject("Button2.Dock"), System.Windows.Forms.DockStyle)
        Me.Button2.Enabled = CType(resources.GetObject("Button2.Enabled"), Boolean)
        Me.Button2.FlatStyle = CType(resources.GetObject("Button2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button2.Font = CType(resources.GetObject("Button2.Font"), System.Drawing.Font)
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = CType(resources.GetObject("Button2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button2.ImageIndex = CType(resources.GetObject("Button2.ImageIndex"), Integer)
        Me.Button2.ImeMode = CType(resources.GetObject("Button2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button2.Location = CType(resources.GetObject("Button2.Location"), System.Drawing.Point)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = CType(resources.GetObject("Button2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button2.Size = CType(resources.GetObject("Button2.Size"), System.Drawing.Size)
        Me.Button2.TabIndex = CType(resources.GetObject("Button2.TabIndex"), Integer)
        Me.Button2.Text = resources.GetString("Button2.Text")
        Me.Button2.TextAlign = CType(resources.GetObject("Button2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button2.Visible = CType(resources.GetObject("Button2.Visible"), Boolean)
        '
        'TextBox4
        '
        Me.TextBox4.AccessibleDescription = resources.GetString("TextBox4.AccessibleDescription")
        Me.TextBox4.AccessibleName = resources.GetString("TextBox4.AccessibleName")
        Me.TextBox4.Anchor = CType(resources.GetObject("TextBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.AutoSize = CType(resources.GetObject("TextBox4.AutoSize"), Boolean)
        Me.TextBox4.BackgroundImage = CType(resources.GetObject("TextBox4.BackgroundImage"), System.Drawing.Image)
        Me.TextBox4.Dock = CType(resources.GetObject("TextBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox4.Enabled = CType(resources.GetObject("TextBox4.Enabled"), Boolean)
        Me.TextBox4.Font = CType(resources.GetObject("TextBox4.Font"), System.Drawing.Font)
        Me.TextBox4.ImeMode = CType(resources.GetObject("TextBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox4.Location = CType(resources.GetObject("TextBox4.Location"), System.Drawing.Point)
        Me.TextBox4.MaxLength = CType(resources.GetObject("TextBox4.MaxLength"), Integer)
        Me.TextBox4.Multiline = CType(resources.GetObject("TextBox4.Multiline"), Boolean)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.PasswordChar = CType(resources.GetObject("TextBox4.PasswordChar"), Char)
        Me.TextBox4.RightToLeft = CType(resources.GetObject("TextBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox4.ScrollBars = CType(resources.GetObject("TextBox4.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox4.Size = CType(resources.GetObject("TextBox4.Size"), System.Drawing.Size)
        Me.TextBox4.TabIndex = CType(resources.GetObject("TextBox4.TabIndex"), Integer)
        Me.TextBox4.Text = resources.GetString("TextBox4.Text")
        Me.TextBox4.TextAlign = CType(resources.GetObject("TextBox4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox4.Visible = CType(resources.GetObject("TextBox4.Visible"), Boolean)
        Me.TextBox4.WordWrap = CType(resources.GetObject("TextBox4.WordWrap"), Boolean)
        '
        'TextBox3
        '
        Me.TextBox3.AccessibleDescription = resources.GetString("TextBox3.AccessibleDescription")
        Me.TextBox3.AccessibleName = resources.GetString("TextBox3.AccessibleName")
        Me.TextBox3.Anchor = CType(resources.GetObject("TextBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.AutoSize = CType(resources.GetObject("TextBox3.AutoSize"), Boolean)
        Me.TextBox3.BackgroundImage = CType(resources.GetObject("TextBox3.BackgroundImage"), System.Drawing.Image)
        Me.TextBox3.Dock = CType(resources.GetObject("TextBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox3.Enabled = CType(resources.GetObject("TextBox3.Enabled"), Boolean)
        Me.TextBox3.Font = CType(resources.GetObject("TextBox3.Font"), System.Drawing.Font)
        Me.TextBox3.ImeMode = CType(resources.GetObject("TextBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox3.Location = CType(resources.GetObject("TextBox3.Location"), System.Drawing.Point)
        Me.TextBox3.MaxLength = CType(resources.GetObject("TextBox3.MaxLength"), Integer)
        Me.TextBox3.Multiline = CType(resources.GetObject("TextBox3.Multiline"), Boolean)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.PasswordChar = CType(resources.GetObject("TextBox3.PasswordChar"), Char)
        Me.TextBox3.RightToLeft = CType(resources.GetObject("TextBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox3.ScrollBars = CType(resources.GetObject("TextBox3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox3.Size = CType(resources.GetObject("TextBox3.Size"), System.Drawing.Size)
        Me.TextBox3.TabIndex = CType(resources.GetObject("TextBox3.TabIndex"), Integer)
        Me.TextBox3.Text = resources.GetString("TextBox3.Text")
        Me.TextBox3.TextAlign = CType(resources.GetObject("TextBox3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox3.Visible = CType(resources.GetObject("TextBox3.Visible"), Boolean)
        Me.TextBox3.WordWrap = CType(resources.GetObject("TextBox3.WordWrap"), Boolean)
        '
        'ListBox1
        '
        Me.ListBox1.AccessibleDescription = resources.GetString("ListBox1.AccessibleDescription")
        Me.ListBox1.AccessibleName = resources.GetString("ListBox1.AccessibleName")
        Me.ListBox1.Anchor = CType(resources.GetObject("ListBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.BackgroundImage = CType(resources.GetObject("ListBox1.BackgroundImage"), System.Drawing.Image)
        Me.ListBox1.ColumnWidth = CType(resources.GetObject("ListBox1.ColumnWidth"), Integer)
        Me.ListBox1.Dock = CType(resources.GetObject("ListBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBox1.Enabled = CType(resources.GetObject("ListBox1.Enabled"), Boolean)
        Me.ListBox1.Font = CType(resources.GetObject("ListBox1.Font"), System.Drawing.Font)
        Me.ListBox1.HorizontalExtent = CType(resources.GetObject("ListBox1.HorizontalExtent"), Integer)
        Me.ListBox1.HorizontalScrollbar = CType(resources.GetObject("ListBox1.HorizontalScrollbar"), Boolean)
        Me.ListBox1.ImeMode = CType(resources.GetObject("ListBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBox1.IntegralHeight = CType(resources.GetObject("ListBox1.IntegralHeight"), Boolean)
        Me.ListBox1.ItemHeight = CType(resources.GetObject("ListBox1.ItemHeight"), Integer)
        Me.ListBox1.Location = CType(resources.GetObject("ListBox1.Location"), System.Drawing.Point)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = CType(resources.GetObject("ListBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBox1.ScrollAlwaysVisible = CType(resources.GetObject("ListBox1.ScrollAlwaysVisible"), Boolean)
        Me.ListBox1.Size = CType(resources.GetObject("ListBox1.Size"), System.Drawing.Size)
        Me.ListBox1.TabIndex = CType(resources.GetObject("ListBox1.TabIndex"), Integer)
        Me.ListBox1.Visible = CType(resources.GetObject("ListBox1.Visible"), Boolean)
        '
        'TextBox5
        '
        Me.TextBox5.AccessibleDescription = resources.GetString("TextBox5.AccessibleDescription")
        Me.TextBox5.AccessibleName = resources.GetString("TextBox5.AccessibleName")
        Me.TextBox5.Anchor = CType(resources.GetObject("TextBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.AutoSize = CType(resources.GetObject("TextBox5.AutoSize"), Boolean)
        Me.TextBox5.BackgroundImage = CType(resources.GetObject("TextBox5.BackgroundImage"), System.Drawing.Image)
        Me.TextBox5.Dock = CType(resources.GetObject("TextBox5.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox5.Enabled = CType(resources.GetObject("TextBox5.Enabled"), Boolean)
        Me.TextBox5.Font = CType(resources.GetObject("TextBox5.Font"), System.Drawing.Font)
        Me.TextBox5.ImeMode = CType(resources.GetObject("TextBox5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox5.Location = CType(resources.GetObject("TextBox5.Location"), System.Drawing.Point)
        Me.TextBox5.MaxLength = CType(resources.GetObject("TextBox5.MaxLength"), Integer)
        Me.TextBox5.Multiline = CType(resources.GetObject("TextBox5.Multiline"), Boolean)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.PasswordChar = CType(resources.GetObject("TextBox5.PasswordChar"), Char)
        Me.TextBox5.RightToLeft = CType(resources.GetObject("TextBox5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox5.ScrollBars = CType(resources.GetObject("TextBox5.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox5.Size = CType(resources.GetObject("TextBox5.Size"), System.Drawing.Size)
        Me.TextBox5.TabIndex = CType(resources.GetObject("TextBox5.TabIndex"), Integer)
        Me.TextBox5.Text = resources.GetString("TextBox5.Text")
        Me.TextBox5.TextAlign = CType(resources.GetObject("TextBox5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox5.Visible = CType(resources.GetObject("TextBox5.Visible"), Boolean)
        Me.TextBox5.WordWrap = CType(resources.GetObject("TextBox5.WordWrap"), Boolean)
        '
        'ListBox4
        '
        Me.ListBox4.AccessibleDescription = resources.GetString("ListBox4.AccessibleDescription")
        Me.ListBox4.AccessibleName = resources.GetString("ListBox4.AccessibleName")
        Me.ListBox4.Anchor = CType(resources.GetObject("ListBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBox4.BackgroundImage = CType(resources.GetObject("ListBox4.BackgroundImage"), System.Drawing.Image)
        Me.ListBox4.ColumnWidth = CType(resources.GetObject("ListBox4.ColumnWidth"), Integer)
        Me.ListBox4.Dock = CType(resources.GetObject("ListBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBox4.Enabled = CType(resources.GetObject("ListBox4.Enabled"), Boolean)
        Me.ListBox4.Font = CType(resources.GetObject("ListBox4.Font"), System.Drawing.Font)
        Me.ListBox4.HorizontalExtent = CType(resources.GetObject("ListBox4.HorizontalExtent"), Integer)
        Me.ListBox4.HorizontalScrollbar = CType(resources.GetObject("ListBox4.HorizontalScrollbar"), Boolean)
        Me.ListBox4.ImeMode = CType(resources.GetObject("ListBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBox4.IntegralHeight = CType(resources.GetObject("ListBox4.IntegralHeight"), Boolean)
        Me.ListBox4.ItemHeight = CType(resources.GetObject("ListBox4.ItemHeight"), Integer)
        Me.ListBox4.Location = CType(resources.GetObject("ListBox4.Location"), System.Drawing.Point)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.RightToLeft = CType(resources.GetObject("ListBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBox4.ScrollAlwaysVisible = CType(resources.GetObject("ListBox4.ScrollAlwaysVisible"), Boolean)
        Me.ListBox4.Size = CType(resources.GetObject("ListBox4.Size"), System.Drawing.Size)
        Me.ListBox4.TabIndex = CType(resources.GetObject("ListBox4.TabIndex"), Integer)
        Me.ListBox4.Visible = CType(resources.GetObject("ListBox4.Visible"), Boolean)
        '
        'TextBox7
        '
        Me.TextBox7.AccessibleDescription = resources.GetString("TextBox7.AccessibleDescription")
        Me.TextBox7.AccessibleName = resources.GetString("TextBox7.AccessibleName")
        Me.TextBox7.Anchor = CType(resources.GetObject("TextBox7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox7.AutoSize = CType(resources.GetObject("TextBox7.AutoSize"), Boolean)
        Me.TextBox7.BackgroundImage = CType(resources.GetObject("TextBox7.BackgroundImage"), System.Drawing.Image)
        Me.TextBox7.Dock = CType(resources.GetObject("TextBox7.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox7.Enabled = CType(resources.GetObject("TextBox7.Enabled"), Boolean)
        Me.TextBox7.Font = CType(resources.GetObject("TextBox7.Font"), System.Drawing.Font)
        Me.TextBox7.ImeMode = CType(resources.GetObject("TextBox7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox7.Location = CType(resources.GetObject("TextBox7.Location"), System.Drawing.Point)
        Me.TextBox7.MaxLength = CType(resources.GetObject("TextBox7.MaxLength"), Integer)
        Me.TextBox7.Multiline = CType(resources.GetObject("TextBox7.Multiline"), Boolean)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.PasswordChar = CType(resources.GetObject("TextBox7.PasswordChar"), Char)
        Me.TextBox7.RightToLeft = CType(resources.GetObject("TextBox7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox7.ScrollBars = CType(resources.GetObject("TextBox7.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox7.Size = CType(resources.GetObject("TextBox7.Size"), System.Drawing.Size)
        Me.TextBox7.TabIndex = CType(resources.GetObject("TextBox7.TabIndex"), Integer)
        Me.TextBox7.Text = resources.GetString("TextBox7.Text")
        Me.TextBox7.TextAlign = CType(resources.GetObject("TextBox7.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox7.Visible = CType(resources.GetObject("TextBox7.Visible"), Boolean)
        Me.TextBox7.WordWrap = CType(resources.GetObject("TextBox7.WordWrap"), Boolean)
        '
        'TextBox8
        '
        Me.TextBox8.AccessibleDescription = resources.GetString("TextBox8.AccessibleDescription")
        Me.TextBox8.AccessibleName = resources.GetString("TextBox8.AccessibleName")
        Me.TextBox8.Anchor = CType(resources.GetObject("TextBox8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.AutoSize = CType(resources.GetObject("TextBox8.AutoSize"), Boolean)
        Me.TextBox8.BackgroundImage = CType(resources.GetObject("TextBox8.BackgroundImage"), System.Drawing.Image)
        Me.TextBox8.Dock = CType(resources.GetObject("TextBox8.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox8.Enabled = CType(resources.GetObject("TextBox8.Enabled"), Boolean)
        Me.TextBox8.Font = CType(resources.GetObject("TextBox8.Font"), System.Drawing.Font)
        Me.TextBox8.ImeMode = CType(resources.GetObject("TextBox8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox8.Location = CType(resources.GetObject("TextBox8.Location"), System.Drawing.Point)
        Me.TextBox8.MaxLength = CType(resources.GetObject("TextBox8.MaxLength"), Integer)
        Me.TextBox8.Multiline = CType(resources.GetObject("TextBox8.Multiline"), Boolean)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.PasswordChar = CType(resources.GetObject("TextBox8.PasswordChar"), Char)
        Me.TextBox8.RightToLeft = CType(resources.GetObject("TextBox8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox8.ScrollBars = CType(resources.GetObject("TextBox8.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox8.Size = CType(resources.GetObject("TextBox8.Size"), System.Drawing.Size)
        Me.TextBox8.TabIndex = CType(resources.GetObject("TextBox8.TabIndex"), Integer)
        Me.TextBox8.Text = resources.GetString("TextBox8.Text")
        Me.TextBox8.TextAlign = CType(resources.GetObject("TextBox8.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox8.Visible = CType(resources.GetObject("TextBox8.Visible"), Boolean)
        Me.TextBox8.WordWrap = CType(resources.GetObject("TextBox8.WordWrap"), Boolean)
        '
        'Label20
        '
        Me.Label20.AccessibleDescription = resources.GetString("Label20.AccessibleDescription")
        Me.Label20.AccessibleName = resources.GetString("Label20.AccessibleName")
        Me.Label20.Anchor = CType(resources.GetObject("Label20.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = CType(resources.GetObject("Label20.AutoSize"), Boolean)
        Me.Label20.Dock = CType(resources.GetObject("Label20.Dock"), System.Windows.Forms.DockStyle)
        Me.Label20.Enabled = CType(resources.GetObject("Label20.Enabled"), Boolean)
        Me.Label20.Font = CType(resources.GetObject("Label20.Font"), System.Drawing.Font)
        Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
        Me.Label20.ImageAlign = CType(resources.GetObject("Label20.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label20.ImageIndex = CType(resources.GetObject("Label20.ImageIndex"), Integer)
        Me.Label20.ImeMode = CType(resources.GetObject("Label20.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label20.Location = CType(resources.GetObject("Label20.Location"), System.Drawing.Point)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = CType(resources.GetObject("Label20.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label20.Size = CType(resources.GetObject("Label20.Size"), System.Drawing.Size)
        Me.Label20.TabIndex = CType(resources.GetObject("Label20.TabIndex"), Integer)
        Me.Label20.Text = resources.GetString("Label20.Text")
        Me.Label20.TextAlign = CType(resources.GetObject("Label20.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label20.Visible = CType(resources.GetObject("Label20.Visible"), Boolean)
        '
        'Label21
        '
        Me.Label21.AccessibleDescription = resources.GetString("Label21.AccessibleDescription")
        Me.Label21.AccessibleName = resources.GetString("Label21.AccessibleName")
        Me.Label21.Anchor = CType(resources.GetObject("Label21.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = CType(resources.GetObject("Label21.AutoSize"), Boolean)
        Me.Label21.Dock = CType(resources.GetObject("Label21.Dock"), System.Windows.Forms.DockStyle)
        Me.Label21.Enabled = CType(resources.GetObject("Label21.Enabled"), Boolean)
        Me.Label21.Font = CType(resources.GetObject("Label21.Font"), System.Drawing.Font)
        Me.Label21.Image = CType(resources.GetObject("Label21.Image"), System.Drawing.Image)
        Me.Label21.ImageAlign = CType(resources.GetObject("Label21.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label21.ImageIndex = CType(resources.GetObject("Label21.ImageIndex"), Integer)
        Me.Label21.ImeMode = CType(resources.GetObject("Label21.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label21.Location = CType(resources.GetObject("Label21.Location"), System.Drawing.Point)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = CType(resources.GetObject("Label21.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label21.Size = CType(resources.GetObject("Label21.Size"), System.Drawing.Size)
        Me.Label21.TabIndex = CType(resources.GetObject("Label21.TabIndex"), Integer)
        Me.Label21.Text = resources.GetString("Label21.Text")
        Me.Label21.TextAlign = CType(resources.GetObject("Label21.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label21.Visible = CType(resources.GetObject("Label21.Visible"), Boolean)
        '
        'Textbox9
        '
        Me.Textbox9.AccessibleDescription = resources.GetString("Textbox9.AccessibleDescription")
        Me.Textbox9.AccessibleName = resources.GetString("Textbox9.AccessibleName")
        Me.Textbox9.Anchor = CType(resources.GetObject("Textbox9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Textbox9.AutoSize = CType(resources.GetObject("Textbox9.AutoSize"), Boolean)
        Me.Textbox9.BackgroundImage = CType(resources.GetObject("Textbox9.BackgroundImage"), System.Drawing.Image)
        Me.Textbox9.Dock = CType(resources.GetObject("Textbox9.Dock"), System.Windows.Forms.DockStyle)
        Me.Textbox9.Enabled = CType(resources.GetObject("Textbox9.Enabled"), Boolean)
        Me.Textbox9.Font = CType(resources.GetObject("Textbox9.Font"), System.Drawing.Font)
        Me.Textbox9.ImeMode = CType(resources.GetObject("Textbox9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Textbox9.Location = CType(resources.GetObject("Textbox9.Location"), System.Drawing.Point)
        Me.Textbox9.MaxLength = CType(resources.GetObject("Textbox9.MaxLength"), Integer)
        Me.Textbox9.Multiline = CType(resources.GetObject("Textbox9.Multiline"), Boolean)
        Me.Textbox9.Name = "Textbox9"
        Me.Textbox9.PasswordChar = CType(resources.GetObject("Textbox9.PasswordChar"), Char)
        Me.Textbox9.RightToLeft = CType(resources.GetObject("Textbox9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Textbox9.ScrollBars = CType(resources.GetObject("Textbox9.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Textbox9.Size = CType(resources.GetObject("Textbox9.Size"), System.Drawing.Size)
        Me.Textbox9.TabIndex = CType(resources.GetObject("Textbox9.TabIndex"), Integer)
        Me.Textbox9.Text = resources.GetString("Textbox9.Text")
        Me.Textbox9.TextAlign = CType(resources.GetObject("Textbox9.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Textbox9.Visible = CType(resources.GetObject("Textbox9.Visible"), Boolean)
        Me.Textbox9.WordWrap = CType(resources.GetObject("Textbox9.WordWrap"), Boolean)
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.TextBox14)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.TextBox13)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TextBox11)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'TextBox14
        '
        Me.TextBox14.AccessibleDescription = resources.GetString("TextBox14.AccessibleDescription")
        Me.TextBox14.AccessibleName = resources.GetString("TextBox14.AccessibleName")
        Me.TextBox14.Anchor = CType(resources.GetObject("TextBox14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox14.AutoSize = CType(resources.GetObject("TextBox14.AutoSize"), Boolean)
        Me.TextBox14.BackgroundImage = CType(resources.GetObject("TextBox14.BackgroundImage"), System.Drawing.Image)
        Me.TextBox14.Dock = CType(resources.GetObject("TextBox14.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox14.Enabled = CType(resources.GetObject("TextBox14.Enabled"), Boolean)
        Me.TextBox14.Font = CType(resources.GetObject("TextBox14.Font"), System.Drawing.Font)
        Me.TextBox14.ImeMode = CType(resources.GetObject("TextBox14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox14.Location = CType(resources.GetObject("TextBox14.Location"), System.Drawing.Point)
        Me.TextBox14.MaxLength = CType(resources.GetObject("TextBox14.MaxLength"), Integer)
        Me.TextBox14.Multiline = CType(resources.GetObject("TextBox14.Multiline"), Boolean)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.PasswordChar = CType(resources.GetObject("TextBox14.PasswordChar"), Char)
        Me.TextBox14.RightToLeft = CType(resources.GetObject("TextBox14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox14.ScrollBars = CType(resources.GetObject("TextBox14.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox14.Size = CType(resources.GetObject("TextBox14.Size"), System.Drawing.Size)
        Me.TextBox14.TabIndex = CType(resources.GetObject("TextBox14.TabIndex"), Integer)
        Me.TextBox14.Text = resources.GetString("TextBox14.Text")
        Me.TextBox14.TextAlign = CType(resources.GetObject("TextBox14.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox14.Visible = CType(resources.GetObject("TextBox14.Visible"), Boolean)
        Me.TextBox14.WordWrap = CType(resources.GetObject("TextBox14.WordWrap"), Boolean)
        '
        'Label23
        '
        Me.Label23.AccessibleDescription = resources.GetString("Label23.AccessibleDescription")
        Me.Label23.AccessibleName = resources.GetString("Label23.AccessibleName")
        Me.Label23.Anchor = CType(resources.GetObject("Label23.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = CType(resources.GetObject("Label23.AutoSize"), Boolean)
        Me.Label23.Dock = CType(resources.GetObject("Label23.Dock"), System.Windows.Forms.DockStyle)
        Me.Label23.Enabled = CType(resources.GetObject("Label23.Enabled"), Boolean)
        Me.Label23.Font = CType(resources.GetObject("Label23.Font"), System.Drawing.Font)
        Me.Label23.Image = CType(resources.GetObject("Label23.Image"), System.Drawing.Image)
        Me.Label23.ImageAlign = CType(resources.GetObject("Label23.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label23.ImageIndex = CType(resources.GetObject("Label23.ImageIndex"), Integer)
        Me.Label23.ImeMode = CType(resources.GetObject("Label23.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label23.Location = CType(resources.GetObject("Label23.Location"), System.Drawing.Point)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = CType(resources.GetObject("Label23.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label23.Size = CType(resources.GetObject("Label23.Size"), System.Drawing.Size)
        Me.Label23.TabIndex = CType(resources.GetObject("Label23.TabIndex"), Integer)
        Me.Label23.Text = resources.GetString("Label23.Text")
        Me.Label23.TextAlign = CType(resources.GetObject("Label23.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label23.Visible = CType(resources.GetObject("Label23.Visible"), Boolean)
        '
        'TextBox13
        '
        Me.TextBox13.AccessibleDescription = resources.GetString("TextBox13.AccessibleDescription")
        Me.TextBox13.AccessibleName = resources.GetString("TextBox13.AccessibleName")
        Me.TextBox13.Anchor = CType(resources.GetObject("TextBox13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox13.AutoSize = CType(resources.GetObject("TextBox13.AutoSize"), Boolean)
        Me.TextBox13.BackgroundImage = CType(resources.GetObject("TextBox13.BackgroundImage"), System.Drawing.Image)
        Me.TextBox13.Dock = CType(resources.GetObject("TextBox13.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox13.Enabled = CType(resources.GetObject("TextBox13.Enabled"), Boolean)
        Me.TextBox13.Font = CType(resources.GetObject("TextBox13.Font"), System.Drawing.Font)
        Me.TextBox13.ImeMode = CType(resources.GetObject("TextBox13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox13.Location = CType(resources.GetObject("TextBox13.Location"), System.Drawing.Point)
        Me.TextBox13.MaxLength = CType(resources.GetObject("TextBox13.MaxLength"), Integer)
        Me.TextBox13.Multiline = CType(resources.GetObject("TextBox13.Multiline"), Boolean)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.PasswordChar = CType(resources.GetObject("TextBox13.PasswordChar"), Char)
        Me.TextBox13.RightToLeft = CType(resources.GetObject("TextBox13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox13.ScrollBars = CType(resources.GetObject("TextBox13.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox13.Size = CType(resources.GetObject("TextBox13.Size"), System.Drawing.Size)
        Me.TextBox13.TabIndex = CType(resources.GetObject("TextBox13.TabIndex"), Integer)
        Me.TextBox13.Text = resources.GetString("TextBox13.Text")
        Me.TextBox13.TextAlign = CType(resources.GetObject("TextBox13.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox13.Visible = CType(resources.GetObject("TextBox13.Visible"), Boolean)
        Me.TextBox13.WordWrap = CType(resources.GetObject("TextBox13.WordWrap"), Boolean)
        '
        'Label18
        '
        Me.Label18.AccessibleDescription = resources.GetString("Label18.AccessibleDescription")
        Me.Label18.AccessibleName = resources.GetString("Label18.AccessibleName")
        Me.Label18.Anchor = CType(resources.GetObject("Label18.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = CType(resources.GetObject("Label18.AutoSize"), Boolean)
        Me.Label18.Dock = CType(resources.GetObject("Label18.Dock"), System.Windows.Forms.DockStyle)
        Me.Label18.Enabled = CType(resources.GetObject("Label18.Enabled"), Boolean)
        Me.Label18.Font = CType(resources.GetObject("Label18.Font"), System.Drawing.Font)
        Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
        Me.Label18.ImageAlign = CType(resources.GetObject("Label18.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label18.ImageIndex = CType(resources.GetObject("Label18.ImageIndex"), Integer)
        Me.Label18.ImeMode = CType(resources.GetObject("Label18.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label18.Location = CType(resources.GetObject("Label18.Location"), System.Drawing.Point)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = CType(resources.GetObject("Label18.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label18.Size = CType(resources.GetObject("Label18.Size"), System.Drawing.Size)
        Me.Label18.TabIndex = CType(resources.GetObject("Label18.TabIndex"), Integer)
        Me.Label18.Text = resources.GetString("Label18.Text")
        Me.Label18.TextAlign = CType(resources.GetObject("Label18.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label18.Visible = CType(resources.GetObject("Label18.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'TextBox11
        '
        Me.TextBox11.AccessibleDescription = resources.GetString("TextBox11.AccessibleDescription")
        Me.TextBox11.AccessibleName = resources.GetString("TextBox11.AccessibleName")
        Me.TextBox11.Anchor = CType(resources.GetObject("TextBox11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox11.AutoSize = CType(resources.GetObject("TextBox11.AutoSize"), Boolean)
        Me.TextBox11.BackgroundImage = CType(resources.GetObject("TextBox11.BackgroundImage"), System.Drawing.Image)
        Me.TextBox11.Dock = CType(resources.GetObject("TextBox11.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox11.Enabled = CType(resources.GetObject("TextBox11.Enabled"), Boolean)
        Me.TextBox11.Font = CType(resources.GetObject("TextBox11.Font"), System.Drawing.Font)
        Me.TextBox11.ImeMode = CType(resources.GetObject("TextBox11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox11.Location = CType(resources.GetObject("TextBox11.Location"), System.Drawing.Point)
        Me.TextBox11.MaxLength = CType(resources.GetObject("TextBox11.MaxLength"), Integer)
        Me.TextBox11.Multiline = CType(resources.GetObject("TextBox11.Multiline"), Boolean)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.PasswordChar = CType(resources.GetObject("TextBox11.PasswordChar"), Char)
        Me.TextBox11.RightToLeft = CType(resources.GetObject("TextBox11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox11.ScrollBars = CType(resources.GetObject("TextBox11.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox11.Size = CType(resources.GetObject("TextBox11.Size"), System.Drawing.Size)
        Me.TextBox11.TabIndex = CType(resources.GetObject("TextBox11.TabIndex"), Integer)
        Me.TextBox11.Text = resources.GetString("TextBox11.Text")
        Me.TextBox11.TextAlign = CType(resources.GetObject("TextBox11.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox11.Visible = CType(resources.GetObject("TextBox11.Visible"), Boolean)
        Me.TextBox11.WordWrap = CType(resources.GetObject("TextBox11.WordWrap"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = resources.GetString("TextBox1.AccessibleDescription")
        Me.TextBox1.AccessibleName = resources.GetString("TextBox1.AccessibleName")
        Me.TextBox1.Anchor = CType(resources.GetObject("TextBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.AutoSize = CType(resources.GetObject("TextBox1.AutoSize"), Boolean)
        Me.TextBox1.BackgroundImage = CType(resources.GetObject("TextBox1.BackgroundImage"), System.Drawing.Image)
        Me.TextBox1.Dock = CType(resources.GetObject("TextBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox1.Enabled = CType(resources.GetObject("TextBox1.Enabled"), Boolean)
        Me.TextBox1.Font = CType(resources.GetObject("TextBox1.Font"), System.Drawing.Font)
        Me.TextBox1.ImeMode = CType(resources.GetObject("TextBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox1.Location = CType(resources.GetObject("TextBox1.Location"), System.Drawing.Point)
        Me.TextBox1.MaxLength = CType(resources.GetObject("TextBox1.MaxLength"), Integer)
        Me.TextBox1.Multiline = CType(resources.GetObject("TextBox1.Multiline"), Boolean)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = CType(resources.GetObject("TextBox1.PasswordChar"), Char)
        Me.TextBox1.RightToLeft = CType(resources.GetObject("TextBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox1.ScrollBars = CType(resources.GetObject("TextBox1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox1.Size = CType(resources.GetObject("TextBox1.Size"), System.Drawing.Size)
        Me.TextBox1.TabIndex = CType(resources.GetObject("TextBox1.TabIndex"), Integer)
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.TextAlign = CType(resources.GetObject("TextBox1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox1.Visible = CType(resources.GetObject("TextBox1.Visible"), Boolean)
        Me.TextBox1.WordWrap = CType(resources.GetObject("TextBox1.WordWrap"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'Label19
        '
        Me.Label19.AccessibleDescription = resources.GetString("Label19.AccessibleDescription")
        Me.Label19.AccessibleName = resources.GetString("Label19.AccessibleName")
        Me.Label19.Anchor = CType(resources.GetObject("Label19.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = CType(resources.GetObject("Label19.AutoSize"), Boolean)
        Me.Label19.Dock = CType(resources.GetObject("Label19.Dock"), System.Windows.Forms.DockStyle)
        Me.Label19.Enabled = CType(resources.GetObject("Label19.Enabled"), Boolean)
        Me.Label19.Font = CType(resources.GetObject("Label19.Font"), System.Drawing.Font)
        Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
        Me.Label19.ImageAlign = CType(resources.GetObject("Label19.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label19.ImageIndex = CType(resources.GetObject("Label19.ImageIndex"), Integer)
        Me.Label19.ImeMode = CType(resources.GetObject("Label19.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label19.Location = CType(resources.GetObject("Label19.Location"), System.Drawing.Point)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = CType(resources.GetObject("Label19.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label19.Size = CType(resources.GetObject("Label19.Size"), System.Drawing.Size)
        Me.Label19.TabIndex = CType(resources.GetObject("Label19.TabIndex"), Integer)
        Me.Label19.Text = resources.GetString("Label19.Text")
        Me.Label19.TextAlign = CType(resources.GetObject("Label19.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label19.Visible = CType(resources.GetObject("Label19.Visible"), Boolean)
        '
        'Label22
        '
        Me.Label22.AccessibleDescription = resources.GetString("Label22.AccessibleDescription")
        Me.Label22.AccessibleName = resources.GetString("Label22.AccessibleName")
        Me.Label22.Anchor = CType(resources.GetObject("Label22.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = CType(resources.GetObject("Label22.AutoSize"), Boolean)
        Me.Label22.Dock = CType(resources.GetObject("Label22.Dock"), System.Windows.Forms.DockStyle)
        Me.Label22.Enabled = CType(resources.GetObject("Label22.Enabled"), Boolean)
        Me.Label22.Font = CType(resources.GetObject("Label22.Font"), System.Drawing.Font)
        Me.Label22.Image = CType(resources.GetObject("Label22.Image"), System.Drawing.Image)
        Me.Label22.ImageAlign = CType(resources.GetObject("Label22.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label22.ImageIndex = CType(resources.GetObject("Label22.ImageIndex"), Integer)
        Me.Label22.ImeMode = CType(resources.GetObject("Label22.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label22.Location = CType(resources.GetObject("Label22.Location"), System.Drawing.Point)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = CType(resources.GetObject("Label22.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label22.Size = CType(resources.GetObject("Label22.Size"), System.Drawing.Size)
        Me.Label22.TabIndex = CType(resources.GetObject("Label22.TabIndex"), Integer)
        Me.Label22.Text = resources.GetString("Label22.Text")
        Me.Label22.TextAlign = CType(resources.GetObject("Label22.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label22.Visible = CType(resources.GetObject("Label22.Visible"), Boolean)
        '
        'Button5
        '
        Me.Button5.AccessibleDescription = resources.GetString("Button5.AccessibleDescription")
        Me.Button5.AccessibleName = resources.GetString("Button5.AccessibleName")
        Me.Button5.Anchor = CType(resources.GetObject("Button5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.Dock = CType(resources.GetObject("Button5.Dock"), System.Windows.Forms.DockStyle)
        Me.Button5.Enabled = CType(resources.GetObject("Button5.Enabled"), Boolean)
        Me.Button5.FlatStyle = CType(resources.GetObject("Button5.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button5.Font = CType(resources.GetObject("Button5.Font"), System.Drawing.Font)
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = CType(resources.GetObject("Button5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button5.ImageIndex = CType(resources.GetObject("Button5.ImageIndex"), Integer)
        Me.Button5.ImeMode = CType(resources.GetObject("Button5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button5.Location = CType(resources.GetObject("Button5.Location"), System.Drawing.Point)
        Me.Button5.Name = "Button5"
        Me.Button5.RightToLeft = CType(resources.GetObject("Button5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button5.Size = CType(resources.GetObject("Button5.Size"), System.Drawing.Size)
        Me.Button5.TabIndex = CType(resources.GetObject("Button5.TabIndex"), Integer)
        Me.Button5.Text = resources.GetString("Button5.Text")
        Me.Button5.TextAlign = CType(resources.GetObject("Button5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button5.Visible = CType(resources.GetObject("Button5.Visible"), Boolean)
        '
        'original
        '
        Me.original.AccessibleDescription = resources.GetString("original.AccessibleDescription")
        Me.original.AccessibleName = resources.GetString("original.AccessibleName")
        Me.original.Anchor = CType(resources.GetObject("original.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.original.BackgroundImage = CType(resources.GetObject("original.BackgroundImage"), System.Drawing.Image)
        Me.original.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.original.Dock = CType(resources.GetObject("original.Dock"), System.Windows.Forms.DockStyle)
        Me.original.Enabled = CType(resources.GetObject("original.Enabled"), Boolean)
        Me.original.Font = CType(resources.GetObject("original.Font"), System.Drawing.Font)
        Me.original.Image = CType(resources.GetObject("original.Image"), System.Drawing.Image)
        Me.original.ImeMode = CType(resources.GetObject("original.ImeMode"), System.Windows.Forms.ImeMode)
        Me.original.Location = CType(resources.GetObject("original.Location"), System.Drawing.Point)
        Me.original.Name = "original"
        Me.original.RightToLeft = CType(resources.GetObject("original.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.original.Size = CType(resources.GetObject("original.Size"), System.Drawing.Size)
        Me.original.SizeMode = CType(resources.GetObject("original.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.original.TabIndex = CType(resources.GetObject("original.TabIndex"), Integer)
        Me.original.TabStop = False
        Me.original.Text = resources.GetString("original.Text")
        Me.original.Visible = CType(resources.GetObject("original.Visible"), Boolean)
        '
        'Button6
        '
        Me.Button6.AccessibleDescription = resources.GetString("Button6.AccessibleDescription")
        Me.Button6.AccessibleName = resources.GetString("Button6.AccessibleName")
        Me.Button6.Anchor = CType(resources.GetObject("Button6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.Dock = CType(resources.GetObject("Button6.Dock"), System.Windows.Forms.DockStyle)
        Me.Button6.Enabled = CType(resources.GetObject("Button6.Enabled"), Boolean)
        Me.Button6.FlatStyle = CType(resources.GetObject("Button6.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button6.Font = CType(resources.GetObject("Button6.Font"), System.Drawing.Font)
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = CType(resources.GetObject("Button6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button6.ImageIndex = CType(resources.GetObject("Button6.ImageIndex"), Integer)
        Me.Button6.ImeMode = CType(resources.GetObject("Button6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button6.Location = CType(resources.GetObject("Button6.Location"), System.Drawing.Point)
        Me.Button6.Name = "Button6"
        Me.Button6.RightToLeft = CType(resources.GetObject("Button6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button6.Size = CType(resources.GetObject("Button6.Size"), System.Drawing.Size)
        Me.Button6.TabIndex = CType(resources.GetObject("Button6.TabIndex"), Integer)
        Me.Button6.Text = resources.GetString("Button6.Text")
        Me.Button6.TextAlign = CType(resources.GetObject("Button6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button6.Visible = CType(resources.GetObject("Button6.Visible"), Boolean)
        '
        'picGraph
        '
        Me.picGraph.AccessibleDescription = resources.GetString("picGraph.AccessibleDescription")
        Me.picGraph.AccessibleName = resources.GetString("picGraph.AccessibleName")
        Me.picGraph.Anchor = CType(resources.GetObject("picGraph.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.picGraph.BackgroundImage = CType(resources.GetObject("picGraph.BackgroundImage"), System.Drawing.Image)
        Me.picGraph.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picGraph.Dock = CType(resources.GetObject("picGraph.Dock"), System.Windows.Forms.DockStyle)
        Me.picGraph.Enabled = CType(resources.GetObject("picGraph.Enabled"), Boolean)
        Me.picGraph.Font = CType(resources.GetObject("picGraph.Font"), System.Drawing.Font)
        Me.picGraph.Image = CType(resources.GetObject("picGraph.Image"), System.Drawing.Image)
        Me.picGraph.ImeMode = CType(resources.GetObject("picGraph.ImeMode"), System.Windows.Forms.ImeMode)
        Me.picGraph.Location = CType(resources.GetObject("picGraph.Location"), System.Drawing.Point)
        Me.picGraph.Name = "picGraph"
        Me.picGraph.RightToLeft = CType(resources.GetObject("picGraph.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.picGraph.Size = CType(resources.GetObject("picGraph.Size"), System.Drawing.Size)
        Me.picGraph.SizeMode = CType(resources.GetObject("picGraph.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.picGraph.TabIndex = CType(resources.GetObject("picGraph.TabIndex"), Integer)
        Me.picGraph.TabStop = False
        Me.picGraph.Text = resources.GetString("picGraph.Text")
        Me.picGraph.Visible = CType(resources.GetObject("picGraph.Visible"), Boolean)
        '
        'ListBox5
        '
        Me.ListBox5.AccessibleDescription = resources.GetString("ListBox5.AccessibleDescription")
        Me.ListBox5.AccessibleName = resources.GetString("ListBox5.AccessibleName")
        Me.ListBox5.Anchor = CType(resources.GetObject("ListBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBox5.BackgroundImage = CType(resources.GetObject("ListBox5.BackgroundImage"), System.Drawing.Image)
        Me.ListBox5.ColumnWidth = CType(resources.GetObject("ListBox5.ColumnWidth"), Integer)
        Me.ListBox5.Dock = CType(resources.GetObject("ListBox5.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBox5.Enabled = CType(resources.GetObject("ListBox5.Enabled"), Boolean)
        Me.ListBox5.Font = CType(resources.GetObject("ListBox5.Font"), System.Drawing.Font)
        Me.ListBox5.HorizontalExtent = CType(resources.GetObject("ListBox5.HorizontalExtent"), Integer)
        Me.ListBox5.HorizontalScrollbar = CType(resources.GetObject("ListBox5.HorizontalScrollbar"), Boolean)
        Me.ListBox5.ImeMode = CType(resources.GetObject("ListBox5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBox5.IntegralHeight = CType(resources.GetObject("ListBox5.IntegralHeight"), Boolean)
        Me.ListBox5.ItemHeight = CType(resources.GetObject("ListBox5.ItemHeight"), Integer)
        Me.ListBox5.Location = CType(resources.GetObject("ListBox5.Location"), System.Drawing.Point)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.RightToLeft = CType(resources.GetObject("ListBox5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBox5.ScrollAlwaysVisible = CType(resources.GetObject("ListBox5.ScrollAlwaysVisible"), Boolean)
        Me.ListBox5.Size = CType(resources.GetObject("ListBox5.Size"), System.Drawing.Size)
        Me.ListBox5.TabIndex = CType(resources.GetObject("ListBox5.TabIndex"), Integer)
        Me.ListBox5.Visible = CType(resources.GetObject("ListBox5.Visible"), Boolean)
        '
        'ListBox2
        '
        Me.ListBox2.AccessibleDescription = resources.GetString("ListBox2.AccessibleDescription")
        Me.ListBox2.AccessibleName = resources.GetString("ListBox2.AccessibleName")
        Me.ListBox2.Anchor = CType(resources.GetObject("ListBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBox2.BackgroundImage = CType(resources.GetObject("ListBox2.BackgroundImage"), System.Drawing.Image)
        Me.ListBox2.ColumnWidth = CType(resources.GetObject("ListBox2.ColumnWidth"), Integer)
        Me.ListBox2.Dock = CType(resources.GetObject("ListBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBox2.Enabled = CType(resources.GetObject("ListBox2.Enabled"), Boolean)
        Me.ListBox2.Font = CType(resources.GetObject("ListBox2.Font"), System.Drawing.Font)
        Me.ListBox2.HorizontalExtent = CType(resources.GetObject("ListBox2.HorizontalExtent"), Integer)
        Me.ListBox2.HorizontalScrollbar = CType(resources.GetObject("ListBox2.HorizontalScrollbar"), Boolean)
        Me.ListBox2.ImeMode = CType(resources.GetObject("ListBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBox2.IntegralHeight = CType(resources.GetObject("ListBox2.IntegralHeight"), Boolean)
        Me.ListBox2.ItemHeight = CType(resources.GetObject("ListBox2.ItemHeight"), Integer)
        Me.ListBox2.Location = CType(resources.GetObject("ListBox2.Location"), System.Drawing.Point)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.RightToLeft = CType(resources.GetObject("ListBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBox2.ScrollAlwaysVisible = CType(resources.GetObject("ListBox2.ScrollAlwaysVisible"), Boolean)
        Me.ListBox2.Size = CType(resources.GetObject("ListBox2.Size"), System.Drawing.Size)
        Me.ListBox2.TabIndex = CType(resources.GetObject("ListBox2.TabIndex"), Integer)
        Me.ListBox2.Visible = CType(resources.GetObject("ListBox2.Visible"), Boolean)
        '
        'ListBox7
        '
        Me.ListBox7.AccessibleDescription = resources.GetString("ListBox7.AccessibleDescription")
        Me.ListBox7.AccessibleName = resources.GetString("ListBox7.AccessibleName")
        Me.ListBox7.Anchor = CType(resources.GetObject("ListBox7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBox7.BackgroundImage = CType(resources.GetObject("ListBox7.BackgroundImage"), System.Drawing.Image)
        Me.ListBox7.ColumnWidth = CType(resources.GetObject("ListBox7.ColumnWidth"), Integer)
        Me.ListBox7.Dock = CType(resources.GetObject("ListBox7.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBox7.Enabled = CType(resources.GetObject("ListBox7.Enabled"), Boolean)
        Me.ListBox7.Font = CType(resources.GetObject("ListBox7.Font"), System.Drawing.Font)
        Me.ListBox7.HorizontalExtent = CType(resources.GetObject("ListBox7.HorizontalExtent"), Integer)
        Me.ListBox7.HorizontalScrollbar = CType(resources.GetObject("ListBox7.HorizontalScrollbar"), Boolean)
        Me.ListBox7.ImeMode = CType(resources.GetObject("ListBox7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBox7.IntegralHeight = CType(resources.GetObject("ListBox7.IntegralHeight"), Boolean)
        Me.ListBox7.ItemHeight = CType(resources.GetObject("ListBox7.ItemHeight"), Integer)
        Me.ListBox7.Location = CType(resources.GetObject("ListBox7.Location"), System.Drawing.Point)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.RightToLeft = CType(resources.GetObject("ListBox7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBox7.ScrollAlwaysVisible = CType(resources.GetObject("ListBox7.ScrollAlwaysVisible"), Boolean)
        Me.ListBox7.Size = CType(resources.GetObject("ListBox7.Size"), System.Drawing.Size)
        Me.ListBox7.TabIndex = CType(resources.GetObject("ListBox7.TabIndex"), Integer)
        Me.ListBox7.Visible = CType(resources.GetObject("ListBox7.Visible"), Boolean)
        '
        'ListBox6
        '
        Me.ListBox6.AccessibleDescription = resources.GetString("ListBox6.AccessibleDescription")
        Me.ListBox6.AccessibleName = resources.GetString("ListBox6.AccessibleName")
        Me.ListBox6.Anchor = CType(resources.GetObject("ListBox6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBox6.BackgroundImage = CType(resources.GetObject("ListBox6.BackgroundImage"), System.Drawing.Image)
        Me.ListBox6.ColumnWidth = CType(resources.GetObject("ListBox6.ColumnWidth"), Integer)
        Me.ListBox6.Dock = CType(resources.GetObject("ListBox6.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBox6.Enabled = CType(resources.GetObject("ListBox6.Enabled"), Boolean)
        Me.ListBox6.Font = CType(resources.GetObject("ListBox6.Font"), System.Drawing.Font)
        Me.ListBox6.HorizontalExtent = CType(resources.GetObject("ListBox6.HorizontalExtent"), Integer)
        Me.ListBox6.HorizontalScrollbar = CType(resources.GetObject("ListBox6.HorizontalScrollbar"), Boolean)
        Me.ListBox6.ImeMode = CType(resources.GetObject("ListBox6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBox6.IntegralHeight = CType(resources.GetObject("ListBox6.IntegralHeight"), Boolean)
        Me.ListBox6.ItemHeight = CType(resources.GetObject("ListBox6.ItemHeight"), Integer)
        Me.ListBox6.Location = CType(resources.GetObject("ListBox6.Location"), System.Drawing.Point)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.RightToLeft = CType(resources.GetObject("ListBox6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBox6.ScrollAlwaysVisible = CType(resources.GetObject("ListBox6.ScrollAlwaysVisible"), Boolean)
        Me.ListBox6.Size = CType(resources.GetObject("ListBox6.Size"), System.Drawing.Size)
        Me.ListBox6.TabIndex = CType(resources.GetObject("ListBox6.TabIndex"), Integer)
        Me.ListBox6.Visible = CType(resources.GetObject("ListBox6.Visible"), Boolean)
        '
        'ListBox9
        '
        Me.ListBox9.AccessibleDescription = resources.GetString("ListBox9.AccessibleDescription")
        Me.ListBox9.AccessibleName = resources.GetString("ListBox9.AccessibleName")
        Me.ListBox9.Anchor = CType(resources.GetObject("ListBox9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBox9.BackgroundImage = CType(resources.GetObject("ListBox9.BackgroundImage"), System.Drawing.Image)
        Me.ListBox9.ColumnWidth = CType(resources.GetObject("ListBox9.ColumnWidth"), Integer)
        Me.ListBox9.Dock = CType(resources.GetObject("ListBox9.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBox9.Enabled = CType(resources.GetObject("ListBox9.Enabled"), Boolean)
        Me.ListBox9.Font = CType(resources.GetObject("ListBox9.Font"), System.Drawing.Font)
        Me.ListBox9.HorizontalExtent = CType(resources.GetObject("ListBox9.HorizontalExtent"), Integer)
        Me.ListBox9.HorizontalScrollbar = CType(resources.GetObject("ListBox9.HorizontalScrollbar"), Boolean)
        Me.ListBox9.ImeMode = CType(resources.GetObject("ListBox9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBox9.IntegralHeight = CType(resources.GetObject("ListBox9.IntegralHeight"), Boolean)
        Me.ListBox9.ItemHeight = CType(resources.GetObject("ListBox9.ItemHeight"), Integer)
        Me.ListBox9.Location = CType(resources.GetObject("ListBox9.Location"), System.Drawing.Point)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.RightToLeft = CType(resources.GetObject("ListBox9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBox9.ScrollAlwaysVisible = CType(resources.GetObject("ListBox9.ScrollAlwaysVisible"), Boolean)
        Me.ListBox9.Size = CType(resources.GetObject("ListBox9.Size"), System.Drawing.Size)
        Me.ListBox9.TabIndex = CType(resources.GetObject("ListBox9.TabIndex"), Integer)
        Me.ListBox9.Visible = CType(resources.GetObject("ListBox9.Visible"), Boolean)
        '
        'Label24
        '
        Me.Label24.AccessibleDescription = resources.GetString("Label24.AccessibleDescription")
        Me.Label24.AccessibleName = resources.GetString("Label24.AccessibleName")
        Me.Label24.Anchor = CType(resources.GetObject("Label24.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = CType(resources.GetObject("Label24.AutoSize"), Boolean)
        Me.Label24.Dock = CType(resources.GetObject("Label24.Dock"), System.Windows.Forms.DockStyle)
        Me.Label24.Enabled = CType(resources.GetObject("Label24.Enabled"), Boolean)
        Me.Label24.Font = CType(resources.GetObject("Label24.Font"), System.Drawing.Font)
        Me.Label24.Image = CType(resources.GetObject("Label24.Image"), System.Drawing.Image)
        Me.Label24.ImageAlign = CType(resources.GetObject("Label24.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label24.ImageIndex = CType(resources.GetObject("Label24.ImageIndex"), Integer)
        Me.Label24.ImeMode = CType(resources.GetObject("Label24.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label24.Location = CType(resources.GetObject("Label24.Location"), System.Drawing.Point)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = CType(resources.GetObject("Label24.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label24.Size = CType(resources.GetObject("Label24.Size"), System.Drawing.Size)
        Me.Label24.TabIndex = CType(resources.GetObject("Label24.TabIndex"), Integer)
        Me.Label24.Text = resources.GetString("Label24.Text")
        Me.Label24.TextAlign = CType(resources.GetObject("Label24.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label24.Visible = CType(resources.GetObject("Label24.Visible"), Boolean)
        '
        'ListBox8
        '
        Me.ListBox8.AccessibleDescription = resources.GetString("ListBox8.AccessibleDescription")
        Me.ListBox8.AccessibleName = resources.GetString("ListBox8.AccessibleName")
        Me.ListBox8.Anchor = CType(resources.GetObject("ListBox8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBox8.BackgroundImage = CType(resources.GetObject("ListBox8.BackgroundImage"), System.Drawing.Image)
        Me.ListBox8.ColumnWidth = CType(resources.GetObject("ListBox8.ColumnWidth"), Integer)
        Me.ListBox8.Dock = CType(resources.GetObject("ListBox8.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBox8.Enabled = CType(resources.GetObject("ListBox8.Enabled"), Boolean)
        Me.ListBox8.Font = CType(resources.GetObject("ListBox8.Font"), System.Drawing.Font)
        Me.ListBox8.HorizontalExtent = CType(resources.GetObject("ListBox8.HorizontalExtent"), Integer)
        Me.ListBox8.HorizontalScrollbar = CType(resources.GetObject("ListBox8.HorizontalScrollbar"), Boolean)
        Me.ListBox8.ImeMode = CType(resources.GetObject("ListBox8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBox8.IntegralHeight = CType(resources.GetObject("ListBox8.IntegralHeight"), Boolean)
        Me.ListBox8.ItemHeight = CType(resources.GetObject("ListBox8.ItemHeight"), Integer)
        Me.ListBox8.Location = CType(resources.GetObject("ListBox8.Location"), System.Drawing.Point)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.RightToLeft = CType(resources.GetObject("ListBox8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBox8.ScrollAlwaysVisible = CType(resources.GetObject("ListBox8.ScrollAlwaysVisible"), Boolean)
        Me.ListBox8.Size = CType(resources.GetObject("ListBox8.Size"), System.Drawing.Size)
        Me.ListBox8.TabIndex = CType(resources.GetObject("ListBox8.TabIndex"), Integer)
        Me.ListBox8.Visible = CType(resources.GetObject("ListBox8.Visible"), Boolean)
        '
        'Picdiff
        '
        Me.Picdiff.AccessibleDescription = resources.GetString("Picdiff.AccessibleDescription")
        Me.Picdiff.AccessibleName = resources.GetString("Picdiff.AccessibleName")
        Me.Picdiff.Anchor = CType(resources.GetObject("Picdiff.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Picdiff.BackColor = System.Drawing.Color.Black
        Me.Picdiff.BackgroundImage = CType(resources.GetObject("Picdiff.BackgroundImage"), System.Drawing.Image)
        Me.Picdiff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picdiff.Dock = CType(resources.GetObject("Picdiff.Dock"), System.Windows.Forms.DockStyle)
        Me.Picdiff.Enabled = CType(resources.GetObject("Picdiff.Enabled"), Boolean)
        Me.Picdiff.Font = CType(resources.GetObject("Picdiff.Font"), System.Drawing.Font)
        Me.Picdiff.Image = CType(resources.GetObject("Picdiff.Image"), System.Drawing.Image)
        Me.Picdiff.ImeMode = CType(resources.GetObject("Picdiff.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Picdiff.Location = CType(resources.GetObject("Picdiff.Location"), System.Drawing.Point)
        Me.Picdiff.Name = "Picdiff"
        Me.Picdiff.RightToLeft = CType(resources.GetObject("Picdiff.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Picdiff.Size = CType(resources.GetObject("Picdiff.Size"), System.Drawing.Size)
        Me.Picdiff.SizeMode = CType(resources.GetObject("Picdiff.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.Picdiff.TabIndex = CType(resources.GetObject("Picdiff.TabIndex"), Integer)
        Me.Picdiff.TabStop = False
        Me.Picdiff.Text = resources.GetString("Picdiff.Text")
        Me.Picdiff.Visible = CType(resources.GetObject("Picdiff.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = resources.GetString("Label15.AccessibleDescription")
        Me.Label15.AccessibleName = resources.GetString("Label15.AccessibleName")
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Me.Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'TextBox6
        '
        Me.TextBox6.AccessibleDescription = resources.GetString("TextBox6.AccessibleDescription")
        Me.TextBox6.AccessibleName = resources.GetString("TextBox6.AccessibleName")
        Me.TextBox6.Anchor = CType(resources.GetObject("TextBox6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.AutoSize = CType(resources.GetObject("TextBox6.AutoSize"), Boolean)
        Me.TextBox6.BackColor = System.Drawing.SystemColors.InfoText
        Me.TextBox6.BackgroundImage = CType(resources.GetObject("TextBox6.BackgroundImage"), System.Drawing.Image)
        Me.TextBox6.Dock = CType(resources.GetObject("TextBox6.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox6.Enabled = CType(resources.GetObject("TextBox6.Enabled"), Boolean)
        Me.TextBox6.Font = CType(resources.GetObject("TextBox6.Font"), System.Drawing.Font)
        Me.TextBox6.ForeColor = System.Drawing.Color.Red
        Me.TextBox6.ImeMode = CType(resources.GetObject("TextBox6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox6.Location = CType(resources.GetObject("TextBox6.Location"), System.Drawing.Point)
        Me.TextBox6.MaxLength = CType(resources.GetObject("TextBox6.MaxLength"), Integer)
        Me.TextBox6.Multiline = CType(resources.GetObject("TextBox6.Multiline"), Boolean)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.PasswordChar = CType(resources.GetObject("TextBox6.PasswordChar"), Char)
        Me.TextBox6.RightToLeft = CType(resources.GetObject("TextBox6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox6.ScrollBars = CType(resources.GetObject("TextBox6.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox6.Size = CType(resources.GetObject("TextBox6.Size"), System.Drawing.Size)
        Me.TextBox6.TabIndex = CType(resources.GetObject("TextBox6.TabIndex"), Integer)
        Me.TextBox6.Text = resources.GetString("TextBox6.Text")
        Me.TextBox6.TextAlign = CType(resources.GetObject("TextBox6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox6.Visible = CType(resources.GetObject("TextBox6.Visible"), Boolean)
        Me.TextBox6.WordWrap = CType(resources.GetObject("TextBox6.WordWrap"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'ListBox3
        '
        Me.ListBox3.AccessibleDescription = resources.GetString("ListBox3.AccessibleDescription")
        Me.ListBox3.AccessibleName = resources.GetString("ListBox3.AccessibleName")
        Me.ListBox3.Anchor = CType(resources.GetObject("ListBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBox3.BackgroundImage = CType(resources.GetObject("ListBox3.BackgroundImage"), System.Drawing.Image)
        Me.ListBox3.ColumnWidth = CType(resources.GetObject("ListBox3.ColumnWidth"), Integer)
        Me.ListBox3.Dock = CType(resources.GetObject("ListBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBox3.Enabled = CType(resources.GetObject("ListBox3.Enabled"), Boolean)
        Me.ListBox3.Font = CType(resources.GetObject("ListBox3.Font"), System.Drawing.Font)
        Me.ListBox3.HorizontalExtent = CType(resources.GetObject("ListBox3.HorizontalExtent"), Integer)
        Me.ListBox3.HorizontalScrollbar = CType(resources.GetObject("ListBox3.HorizontalScrollbar"), Boolean)
        Me.ListBox3.ImeMode = CType(resources.GetObject("ListBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBox3.IntegralHeight = CType(resources.GetObject("ListBox3.IntegralHeight"), Boolean)
        Me.ListBox3.ItemHeight = CType(resources.GetObject("ListBox3.ItemHeight"), Integer)
        Me.ListBox3.Location = CType(resources.GetObject("ListBox3.Location"), System.Drawing.Point)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.RightToLeft = CType(resources.GetObject("ListBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBox3.ScrollAlwaysVisible = CType(resources.GetObject("ListBox3.ScrollAlwaysVisible"), Boolean)
        Me.ListBox3.Size = CType(resources.GetObject("ListBox3.Size"), System.Drawing.Size)
        Me.ListBox3.TabIndex = CType(resources.GetObject("ListBox3.TabIndex"), Integer)
        Me.ListBox3.Visible = CType(resources.GetObject("ListBox3.Visible"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'TextBox10
        '
        Me.TextBox10.AccessibleDescription = resources.GetString("TextBox10.AccessibleDescription")
        Me.TextBox10.AccessibleName = resources.GetString("TextBox10.AccessibleName")
        Me.TextBox10.Anchor = CType(resources.GetObject("TextBox10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox10.AutoSize = CType(resources.GetObject("TextBox10.AutoSize"), Boolean)
        Me.TextBox10.BackgroundImage = CType(resources.GetObject("TextBox10.BackgroundImage"), System.Drawing.Image)
        Me.TextBox10.Dock = CType(resources.GetObject("TextBox10.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox10.Enabled = CType(resources.GetObject("TextBox10.Enabled"), Boolean)
        Me.TextBox10.Font = CType(resources.GetObject("TextBox10.Font"), System.Drawing.Font)
        Me.TextBox10.ImeMode = CType(resources.GetObject("TextBox10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox10.Location = CType(resources.GetObject("TextBox10.Location"), System.Drawing.Point)
        Me.TextBox10.MaxLength = CType(resources.GetObject("TextBox10.MaxLength"), Integer)
        Me.TextBox10.Multiline = CType(resources.GetObject("TextBox10.Multiline"), Boolean)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.PasswordChar = CType(resources.GetObject("TextBox10.PasswordChar"), Char)
        Me.TextBox10.RightToLeft = CType(resources.GetObject("TextBox10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox10.ScrollBars = CType(resources.GetObject("TextBox10.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox10.Size = CType(resources.GetObject("TextBox10.Size"), System.Drawing.Size)
        Me.TextBox10.TabIndex = CType(resources.GetObject("TextBox10.TabIndex"), Integer)
        Me.TextBox10.Text = resources.GetString("TextBox10.Text")
        Me.TextBox10.TextAlign = CType(resources.GetObject("TextBox10.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox10.Visible = CType(resources.GetObject("TextBox10.Visible"), Boolean)
        Me.TextBox10.WordWrap = CType(resources.GetObject("TextBox10.WordWrap"), Boolean)
        '
        'TextBox12
        '
        Me.TextBox12.AccessibleDescription = resources.GetString("TextBox12.AccessibleDescription")
        Me.TextBox12.AccessibleName = resources.GetString("TextBox12.AccessibleName")
        Me.TextBox12.Anchor = CType(resources.GetObject("TextBox12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox12.AutoSize = CType(resources.GetObject("TextBox12.AutoSize"), Boolean)
        Me.TextBox12.BackgroundImage = CType(resources.GetObject("TextBox12.BackgroundImage"), System.Drawing.Image)
        Me.TextBox12.Dock = CType(resources.GetObject("TextBox12.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox12.Enabled = CType(resources.GetObject("TextBox12.Enabled"), Boolean)
        Me.TextBox12.Font = CType(resources.GetObject("TextBox12.Font"), System.Drawing.Font)
        Me.TextBox12.ImeMode = CType(resources.GetObject("TextBox12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox12.Location = CType(resources.GetObject("TextBox12.Location"), System.Drawing.Point)
        Me.TextBox12.MaxLength = CType(resources.GetObject("TextBox12.MaxLength"), Integer)
        Me.TextBox12.Multiline = CType(resources.GetObject("TextBox12.Multiline"), Boolean)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.PasswordChar = CType(resources.GetObject("TextBox12.PasswordChar"), Char)
        Me.TextBox12.RightToLeft = CType(resources.GetObject("TextBox12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox12.ScrollBars = CType(resources.GetObject("TextBox12.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox12.Size = CType(resources.GetObject("TextBox12.Size"), System.Drawing.Size)
        Me.TextBox12.TabIndex = CType(resources.GetObject("TextBox12.TabIndex"), Integer)
        Me.TextBox12.Text = resources.GetString("TextBox12.Text")
        Me.TextBox12.TextAlign = CType(resources.GetObject("TextBox12.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox12.Visible = CType(resources.GetObject("TextBox12.Visible"), Boolean)
        Me.TextBox12.WordWrap = CType(resources.GetObject("TextBox12.WordWrap"), Boolean)
        '
        'TextBox15
        '
        Me.TextBox15.AccessibleDescription = resources.GetString("TextBox15.AccessibleDescription")
        Me.TextBox15.AccessibleName = resources.GetString("TextBox15.AccessibleName")
        Me.TextBox15.Anchor = CType(resources.GetObject("TextBox15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBox15.AutoSize = CType(resources.GetObject("TextBox15.AutoSize"), Boolean)
        Me.TextBox15.BackgroundImage = CType(resources.GetObject("TextBox15.BackgroundImage"), System.Drawing.Image)
        Me.TextBox15.Dock = CType(resources.GetObject("TextBox15.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBox15.Enabled = CType(resources.GetObject("TextBox15.Enabled"), Boolean)
        Me.TextBox15.Font = CType(resources.GetObject("TextBox15.Font"), System.Drawing.Font)
        Me.TextBox15.ImeMode = CType(resources.GetObject("TextBox15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBox15.Location = CType(resources.GetObject("TextBox15.Location"), System.Drawing.Point)
        Me.TextBox15.MaxLength = CType(resources.GetObject("TextBox15.MaxLength"), Integer)
        Me.TextBox15.Multiline = CType(resources.GetObject("TextBox15.Multiline"), Boolean)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.PasswordChar = CType(resources.GetObject("TextBox15.PasswordChar"), Char)
        Me.TextBox15.RightToLeft = CType(resources.GetObject("TextBox15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBox15.ScrollBars = CType(resources.GetObject("TextBox15.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBox15.Size = CType(resources.GetObject("TextBox15.Size"), System.Drawing.Size)
        Me.TextBox15.TabIndex = CType(resources.GetObject("TextBox15.TabIndex"), Integer)
        Me.TextBox15.Text = resources.GetString("TextBox15.Text")
        Me.TextBox15.TextAlign = CType(resources.GetObject("TextBox15.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextBox15.Visible = CType(resources.GetObject("TextBox15.Visible"), Boolean)
        Me.TextBox15.WordWrap = CType(resources.GetObject("TextBox15.WordWrap"), Boolean)
        '
        'ListBox10
        '
        Me.ListBox10.AccessibleDescription = resources.GetString("ListBox10.AccessibleDescription")
        Me.ListBox10.AccessibleName = resources.GetString("ListBox10.AccessibleName")
        Me.ListBox10.Anchor = CType(resources.GetObject("ListBox10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBox10.BackgroundImage = CType(resources.GetObject("ListBox10.BackgroundImage"), System.Drawing.Image)
        Me.ListBox10.ColumnWidth = CType(resources.GetObject("ListBox10.ColumnWidth"), Integer)
        Me.ListBox10.Dock = CType(resources.GetObject("ListBox10.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBox10.Enabled = CType(resources.GetObject("ListBox10.Enabled"), Boolean)
        Me.ListBox10.Font = CType(resources.GetObject("ListBox10.Font"), System.Drawing.Font)
        Me.ListBox10.HorizontalExtent = CType(resources.GetObject("ListBox10.HorizontalExtent"), Integer)
        Me.ListBox10.HorizontalScrollbar = CType(resources.GetObject("ListBox10.HorizontalScrollbar"), Boolean)
        Me.ListBox10.ImeMode = CType(resources.GetObject("ListBox10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBox10.IntegralHeight = CType(resources.GetObject("ListBox10.IntegralHeight"), Boolean)
        Me.ListBox10.ItemHeight = CType(resources.GetObject("ListBox10.ItemHeight"), Integer)
        Me.ListBox10.Location = CType(resources.GetObject("ListBox10.Location"), System.Drawing.Point)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.RightToLeft = CType(resources.GetObject("ListBox10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBox10.ScrollAlwaysVisible = CType(resources.GetObject("ListBox10.ScrollAlwaysVisible"), Boolean)
        Me.ListBox10.Size = CType(resources.GetObject("ListBox10.Size"), System.Drawing.Size)
        Me.ListBox10.TabIndex = CType(resources.GetObject("ListBox10.TabIndex"), Integer)
        Me.ListBox10.Visible = CType(resources.GetObject("ListBox10.Visible"), Boolean)
        '
        'Form1
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.Button1
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.ListBox10)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Picdiff)
        Me.Controls.Add(Me.picGraph)
        Me.Controls.Add(Me.picvalue)
        Me.Controls.Add(Me.ListBox9)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.ListBox8)
        Me.Controls.Add(Me.ListBox7)
        Me.Controls.Add(Me.ListBox6)
        Me.Controls.Add(Me.ListBox5)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Textbox9)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.original)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Form1"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
