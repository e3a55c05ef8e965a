Partial Public Class Form1
   Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Ara_Kutusu = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.yaz3 = New System.Windows.Forms.LinkLabel
        Me.yaz4 = New System.Windows.Forms.LinkLabel
        Me.yaz2 = New System.Windows.Forms.LinkLabel
        Me.ard3 = New System.Windows.Forms.PictureBox
        Me.ard2 = New System.Windows.Forms.PictureBox
        Me.ard1 = New System.Windows.Forms.PictureBox
        Me.yaz1 = New System.Windows.Forms.LinkLabel
        Me.ard = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Oku = New System.Windows.Forms.RichTextBox
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem36 = New System.Windows.Forms.MenuItem
        Me.MenuItem37 = New System.Windows.Forms.MenuItem
        Me.MenuItem39 = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem38 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.Button2 = New System.Windows.Forms.Button
        Me.Digerleri = New System.Windows.Forms.ComboBox
        Me.ContextMenu3 = New System.Windows.Forms.ContextMenu
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.OrnekYaz = New System.Windows.Forms.RichTextBox
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem35 = New System.Windows.Forms.MenuItem
        Me.MenuItem22 = New System.Windows.Forms.MenuItem
        Me.MenuItem23 = New System.Windows.Forms.MenuItem
        Me.MenuItem24 = New System.Windows.Forms.MenuItem
        Me.Ara_Dugmesi = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button15 = New System.Windows.Forms.Button
        Me.SifreDurumu = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ErrorVar3 = New System.Windows.Forms.PictureBox
        Me.ErrorVar2 = New System.Windows.Forms.PictureBox
        Me.ErrorVar1 = New System.Windows.Forms.PictureBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.OnayAyrintilari = New System.Windows.Forms.RichTextBox
        Me.OnayBasligi = New System.Windows.Forms.RichTextBox
        Me.reEntery = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button16 = New System.Windows.Forms.Button
        Me.Durum = New System.Windows.Forms.Label
        Me.SilinAdi = New System.Windows.Forms.Label
        Me.EditYapilcak = New System.Windows.Forms.ListBox
        Me.DeleteYap = New System.Windows.Forms.Button
        Me.SaveOlacakbu = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Pasorusu = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.EditGrisi = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Pass = New System.Windows.Forms.TextBox
        Me.User = New System.Windows.Forms.TextBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Sifresi = New System.Windows.Forms.TextBox
        Me.Kulanici = New System.Windows.Forms.TextBox
        Me.Button19 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Uyari = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ara_Kutusu
        '
        Me.Ara_Kutusu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Ara_Kutusu.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Ara_Kutusu.ItemHeight = 13
        Me.Ara_Kutusu.Location = New System.Drawing.Point(8, 8)
        Me.Ara_Kutusu.Name = "Ara_Kutusu"
        Me.Ara_Kutusu.Size = New System.Drawing.Size(352, 21)
        Me.Ara_Kutusu.Sorted = True
        Me.Ara_Kutusu.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.yaz3)
        Me.Panel1.Controls.Add(Me.yaz4)
        Me.Panel1.Controls.Add(Me.yaz2)
        Me.Panel1.Controls.Add(Me.ard3)
        Me.Panel1.Controls.Add(Me.ard2)
        Me.Panel1.Controls.Add(Me.ard1)
        Me.Panel1.Controls.Add(Me.yaz1)
        Me.Panel1.Controls.Add(Me.ard)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Digerleri)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.OrnekYaz)
        Me.Panel1.Controls.Add(Me.Ara_Dugmesi)
        Me.Panel1.Controls.Add(Me.Ara_Kutusu)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(490, 410)
        Me.Panel1.TabIndex = 0
        '
        'yaz3
        '
        Me.yaz3.AutoSize = True
        Me.yaz3.BackColor = System.Drawing.Color.Transparent
        Me.yaz3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.yaz3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.yaz3.Location = New System.Drawing.Point(208, 384)
        Me.yaz3.Name = "yaz3"
        Me.yaz3.Size = New System.Drawing.Size(11, 17)
        Me.yaz3.TabIndex = 13
        Me.yaz3.TabStop = True
        Me.yaz3.Text = "x"
        Me.yaz3.Visible = False
        '
        'yaz4
        '
        Me.yaz4.AutoSize = True
        Me.yaz4.BackColor = System.Drawing.Color.Transparent
        Me.yaz4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.yaz4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.yaz4.Location = New System.Drawing.Point(352, 384)
        Me.yaz4.Name = "yaz4"
        Me.yaz4.Size = New System.Drawing.Size(10, 17)
        Me.yaz4.TabIndex = 12
        Me.yaz4.TabStop = True
        Me.yaz4.Text = "c"
        Me.yaz4.Visible = False
        '
        'yaz2
        '
        Me.yaz2.AutoSize = True
        Me.yaz2.BackColor = System.Drawing.Color.Transparent
        Me.yaz2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.yaz2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.yaz2.Location = New System.Drawing.Point(352, 352)
        Me.yaz2.Name = "yaz2"
        Me.yaz2.Size = New System.Drawing.Size(10, 17)
        Me.yaz2.TabIndex = 11
        Me.yaz2.TabStop = True
        Me.yaz2.Text = "z"
        Me.yaz2.Visible = False
        '
        'ard3
        '
        Me.ard3.Image = CType(resources.GetObject("ard3.Image"), System.Drawing.Image)
        Me.ard3.Location = New System.Drawing.Point(336, 384)
        Me.ard3.Name = "ard3"
        Me.ard3.Size = New System.Drawing.Size(16, 16)
        Me.ard3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ard3.TabIndex = 17
        Me.ard3.TabStop = False
        Me.ard3.Visible = False
        '
        'ard2
        '
        Me.ard2.Image = CType(resources.GetObject("ard2.Image"), System.Drawing.Image)
        Me.ard2.Location = New System.Drawing.Point(192, 384)
        Me.ard2.Name = "ard2"
        Me.ard2.Size = New System.Drawing.Size(16, 16)
        Me.ard2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ard2.TabIndex = 16
        Me.ard2.TabStop = False
        Me.ard2.Visible = False
        '
        'ard1
        '
        Me.ard1.Image = CType(resources.GetObject("ard1.Image"), System.Drawing.Image)
        Me.ard1.Location = New System.Drawing.Point(336, 352)
        Me.ard1.Name = "ard1"
        Me.ard1.Size = New System.Drawing.Size(16, 16)
        Me.ard1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ard1.TabIndex = 15
        Me.ard1.TabStop = False
        Me.ard1.Visible = False
        '
        'yaz1
        '
        Me.yaz1.AutoSize = True
        Me.yaz1.BackColor = System.Drawing.Color.Transparent
        Me.yaz1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.yaz1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.yaz1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.yaz1.Location = New System.Drawing.Point(208, 352)
        Me.yaz1.Name = "yaz1"
        Me.yaz1.Size = New System.Drawing.Size(11, 17)
        Me.yaz1.TabIndex = 10
        Me.yaz1.TabStop = True
        Me.yaz1.Text = "y"
        Me.yaz1.Visible = False
        '
        'ard
        '
        Me.ard.Image = CType(resources.GetObject("ard.Image"), System.Drawing.Image)
        Me.ard.Location = New System.Drawing.Point(192, 352)
        Me.ard.Name = "ard"
        Me.ard.Size = New System.Drawing.Size(16, 16)
        Me.ard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ard.TabIndex = 14
        Me.ard.TabStop = False
        Me.ard.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Oku)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.GroupBox1.Location = New System.Drawing.Point(184, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 184)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "RenbeRio Dictionary"
        '
        'Oku
        '
        Me.Oku.BackColor = System.Drawing.Color.White
        Me.Oku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Oku.ContextMenu = Me.ContextMenu1
        Me.Oku.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Oku.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Oku.Location = New System.Drawing.Point(8, 24)
        Me.Oku.Name = "Oku"
        Me.Oku.ReadOnly = True
        Me.Oku.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.Oku.Size = New System.Drawing.Size(288, 152)
        Me.Oku.TabIndex = 0
        Me.Oku.Text = "MEANING OF THE WORD"
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem36, Me.MenuItem37, Me.MenuItem39, Me.MenuItem1, Me.MenuItem3, Me.MenuItem38, Me.MenuItem2})
        '
        'MenuItem36
        '
        Me.MenuItem36.Index = 0
        Me.MenuItem36.Text = "Font Color"
        '
        'MenuItem37
        '
        Me.MenuItem37.Index = 1
        Me.MenuItem37.Text = "-"
        '
        'MenuItem39
        '
        Me.MenuItem39.Index = 2
        Me.MenuItem39.Text = "Fonts"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 3
        Me.MenuItem1.Text = "-"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 4
        Me.MenuItem3.Text = "&Copy"
        '
        'MenuItem38
        '
        Me.MenuItem38.Index = 5
        Me.MenuItem38.Text = "-"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 6
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.MenuItem5})
        Me.MenuItem2.Text = "&Zoom"
        '
        'MenuItem4
        '
        Me.MenuItem4.Checked = True
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Text = "(1) &Regular"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.Text = "(2) &Large"
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(432, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 24)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "&Clear"
        Me.ToolTip1.SetToolTip(Me.Button2, "Clear")
        '
        'Digerleri
        '
        Me.Digerleri.ContextMenu = Me.ContextMenu3
        Me.Digerleri.Cursor = System.Windows.Forms.Cursors.Default
        Me.Digerleri.DropDownWidth = 168
        Me.Digerleri.ItemHeight = 13
        Me.Digerleri.Location = New System.Drawing.Point(8, 384)
        Me.Digerleri.Name = "Digerleri"
        Me.Digerleri.Size = New System.Drawing.Size(168, 21)
        Me.Digerleri.TabIndex = 7
        Me.Digerleri.Text = "Recent Searches"
        '
        'ContextMenu3
        '
        Me.ContextMenu3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem8})
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 0
        Me.MenuItem8.Text = "Clear History"
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Black
        Me.ListBox1.Location = New System.Drawing.Point(8, 40)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(170, 340)
        Me.ListBox1.Sorted = True
        Me.ListBox1.TabIndex = 6
        '
        'OrnekYaz
        '
        Me.OrnekYaz.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OrnekYaz.ContextMenu = Me.ContextMenu2
        Me.OrnekYaz.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.OrnekYaz.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.OrnekYaz.Location = New System.Drawing.Point(184, 232)
        Me.OrnekYaz.Name = "OrnekYaz"
        Me.OrnekYaz.ReadOnly = True
        Me.OrnekYaz.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.OrnekYaz.Size = New System.Drawing.Size(304, 112)
        Me.OrnekYaz.TabIndex = 5
        Me.OrnekYaz.Text = "USED IN EXAMPLE"
        '
        'ContextMenu2
        '
        Me.ContextMenu2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem7, Me.MenuItem35, Me.MenuItem22})
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "Fonts"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.Text = "Font Color"
        '
        'MenuItem35
        '
        Me.MenuItem35.Index = 2
        Me.MenuItem35.Text = "Copy"
        '
        'MenuItem22
        '
        Me.MenuItem22.Index = 3
        Me.MenuItem22.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem23, Me.MenuItem24})
        Me.MenuItem22.Text = "Zoom"
        '
        'MenuItem23
        '
        Me.MenuItem23.Checked = True
        Me.MenuItem23.Index = 0
        Me.MenuItem23.Text = "(1) Regular"
        '
        'MenuItem24
        '
        Me.MenuItem24.Index = 1
        Me.MenuItem24.Text = "(2) Large"
        '
        'Ara_Dugmesi
        '
        Me.Ara_Dugmesi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ara_Dugmesi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ara_Dugmesi.Location = New System.Drawing.Point(376, 8)
        Me.Ara_Dugmesi.Name = "Ara_Dugmesi"
        Me.Ara_Dugmesi.Size = New System.Drawing.Size(48, 24)
        Me.Ara_Dugmesi.TabIndex = 2
        Me.Ara_Dugmesi.Text = "&Search"
        Me.ToolTip1.SetToolTip(Me.Ara_Dugmesi, "Search")
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button15)
        Me.Panel2.Controls.Add(Me.SifreDurumu)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.ErrorVar3)
        Me.Panel2.Controls.Add(Me.ErrorVar2)
        Me.Panel2.Controls.Add(Me.ErrorVar1)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(490, 410)
        Me.Panel2.TabIndex = 1
        Me.Panel2.Visible = False
        '
        'Button15
        '
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button15.Location = New System.Drawing.Point(256, 360)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(96, 24)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "Password Setup"
        '
        'SifreDurumu
        '
        Me.SifreDurumu.Location = New System.Drawing.Point(8, 344)
        Me.SifreDurumu.Name = "SifreDurumu"
        Me.SifreDurumu.Size = New System.Drawing.Size(240, 56)
        Me.SifreDurumu.TabIndex = 13
        Me.SifreDurumu.Text = "RenbeRio Dictionary Add New Word :"
        Me.SifreDurumu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label4.Location = New System.Drawing.Point(88, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "m"
        Me.ToolTip1.SetToolTip(Me.Label4, "Maximum 35 Characters")
        Me.Label4.Visible = False
        '
        'ErrorVar3
        '
        Me.ErrorVar3.Image = CType(resources.GetObject("ErrorVar3.Image"), System.Drawing.Image)
        Me.ErrorVar3.Location = New System.Drawing.Point(464, 256)
        Me.ErrorVar3.Name = "ErrorVar3"
        Me.ErrorVar3.Size = New System.Drawing.Size(16, 16)
        Me.ErrorVar3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ErrorVar3.TabIndex = 11
        Me.ErrorVar3.TabStop = False
        Me.ErrorVar3.Visible = False
        '
        'ErrorVar2
        '
        Me.ErrorVar2.Image = CType(resources.GetObject("ErrorVar2.Image"), System.Drawing.Image)
        Me.ErrorVar2.Location = New System.Drawing.Point(464, 56)
        Me.ErrorVar2.Name = "ErrorVar2"
        Me.ErrorVar2.Size = New System.Drawing.Size(16, 16)
        Me.ErrorVar2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ErrorVar2.TabIndex = 10
        Me.ErrorVar2.TabStop = False
        Me.ErrorVar2.Visible = False
        '
        'ErrorVar1
        '
        Me.ErrorVar1.Image = CType(resources.GetObject("ErrorVar1.Image"), System.Drawing.Image)
        Me.ErrorVar1.Location = New System.Drawing.Point(464, 24)
        Me.ErrorVar1.Name = "ErrorVar1"
        Me.ErrorVar1.Size = New System.Drawing.Size(16, 16)
        Me.ErrorVar1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ErrorVar1.TabIndex = 9
        Me.ErrorVar1.TabStop = False
        Me.ErrorVar1.Visible = False
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button4.Location = New System.Drawing.Point(360, 360)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(56, 24)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "&Reset"
        Me.ToolTip1.SetToolTip(Me.Button4, "Reset")
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(88, 24)
        Me.TextBox1.MaxLength = 35
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(368, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(88, 56)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(368, 185)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.Text = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(88, 256)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(368, 75)
        Me.TextBox3.TabIndex = 4
        Me.TextBox3.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 256)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 32)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Using in sentence :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 18)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Meaning:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 18)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Word :"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(424, 360)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 24)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "&Add"
        Me.ToolTip1.SetToolTip(Me.Button1, "Add")
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.OnayBasligi)
        Me.Panel3.Controls.Add(Me.reEntery)
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(490, 410)
        Me.Panel3.TabIndex = 2
        Me.Panel3.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.OnayAyrintilari)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(8, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(472, 240)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "RenbeRio Dictionary :"
        '
        'OnayAyrintilari
        '
        Me.OnayAyrintilari.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OnayAyrintilari.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.OnayAyrintilari.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.OnayAyrintilari.Location = New System.Drawing.Point(16, 24)
        Me.OnayAyrintilari.Name = "OnayAyrintilari"
        Me.OnayAyrintilari.ReadOnly = True
        Me.OnayAyrintilari.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.OnayAyrintilari.Size = New System.Drawing.Size(448, 208)
        Me.OnayAyrintilari.TabIndex = 0
        Me.OnayAyrintilari.Text = "RenbeRio Dictionary Entry Details"
        '
        'OnayBasligi
        '
        Me.OnayBasligi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.OnayBasligi.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.OnayBasligi.Location = New System.Drawing.Point(16, 16)
        Me.OnayBasligi.Name = "OnayBasligi"
        Me.OnayBasligi.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.OnayBasligi.Size = New System.Drawing.Size(456, 80)
        Me.OnayBasligi.TabIndex = 5
        Me.OnayBasligi.Text = "Conformation for edit or new entry"
        '
        'reEntery
        '
        Me.reEntery.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.reEntery.Location = New System.Drawing.Point(368, 368)
        Me.reEntery.Name = "reEntery"
        Me.reEntery.Size = New System.Drawing.Size(104, 32)
        Me.reEntery.TabIndex = 4
        Me.reEntery.Text = "Add New Word"
        Me.ToolTip1.SetToolTip(Me.reEntery, "Add New Word ?")
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Button16)
        Me.Panel4.Controls.Add(Me.Durum)
        Me.Panel4.Controls.Add(Me.SilinAdi)
        Me.Panel4.Controls.Add(Me.EditYapilcak)
        Me.Panel4.Controls.Add(Me.DeleteYap)
        Me.Panel4.Controls.Add(Me.SaveOlacakbu)
        Me.Panel4.Controls.Add(Me.Button7)
        Me.Panel4.Controls.Add(Me.TextBox6)
        Me.Panel4.Controls.Add(Me.TextBox5)
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(490, 410)
        Me.Panel4.TabIndex = 3
        Me.Panel4.Visible = False
        '
        'Button16
        '
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button16.Location = New System.Drawing.Point(192, 368)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(88, 24)
        Me.Button16.TabIndex = 10
        Me.Button16.Text = "Password Setup"
        '
        'Durum
        '
        Me.Durum.Location = New System.Drawing.Point(192, 304)
        Me.Durum.Name = "Durum"
        Me.Durum.Size = New System.Drawing.Size(288, 56)
        Me.Durum.TabIndex = 9
        Me.Durum.Text = "RenbeRio Dictionary Edit :"
        Me.Durum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SilinAdi
        '
        Me.SilinAdi.BackColor = System.Drawing.Color.White
        Me.SilinAdi.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SilinAdi.Location = New System.Drawing.Point(200, 8)
        Me.SilinAdi.Name = "SilinAdi"
        Me.SilinAdi.Size = New System.Drawing.Size(280, 32)
        Me.SilinAdi.TabIndex = 8
        Me.SilinAdi.Text = "RenbeRio Dictionary"
        Me.SilinAdi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EditYapilcak
        '
        Me.EditYapilcak.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.EditYapilcak.Location = New System.Drawing.Point(8, 8)
        Me.EditYapilcak.Name = "EditYapilcak"
        Me.EditYapilcak.Size = New System.Drawing.Size(176, 381)
        Me.EditYapilcak.Sorted = True
        Me.EditYapilcak.TabIndex = 7
        '
        'DeleteYap
        '
        Me.DeleteYap.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DeleteYap.Location = New System.Drawing.Point(288, 368)
        Me.DeleteYap.Name = "DeleteYap"
        Me.DeleteYap.Size = New System.Drawing.Size(64, 24)
        Me.DeleteYap.TabIndex = 6
        Me.DeleteYap.Text = "&Delete"
        Me.ToolTip1.SetToolTip(Me.DeleteYap, "Delete This Word ?")
        '
        'SaveOlacakbu
        '
        Me.SaveOlacakbu.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SaveOlacakbu.Location = New System.Drawing.Point(360, 368)
        Me.SaveOlacakbu.Name = "SaveOlacakbu"
        Me.SaveOlacakbu.Size = New System.Drawing.Size(56, 24)
        Me.SaveOlacakbu.TabIndex = 5
        Me.SaveOlacakbu.Text = "&Save"
        Me.ToolTip1.SetToolTip(Me.SaveOlacakbu, "Save The Changes You Made ?")
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button7.Location = New System.Drawing.Point(424, 368)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(56, 24)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "&Cancel"
        Me.ToolTip1.SetToolTip(Me.Button7, "Cancel")
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(192, 176)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(288, 120)
        Me.TextBox6.TabIndex = 3
        Me.TextBox6.Text = ""
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(192, 48)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox5.Size = New System.Drawing.Size(288, 120)
        Me.TextBox5.TabIndex = 2
        Me.TextBox5.Text = ""
        '
        'Button9
        '
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(112, 424)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(40, 24)
        Me.Button9.TabIndex = 4
        Me.Button9.Text = "&Edit"
        Me.ToolTip1.SetToolTip(Me.Button9, "Edit")
        '
        'Button11
        '
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button11.Location = New System.Drawing.Point(16, 424)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 24)
        Me.Button11.TabIndex = 6
        Me.Button11.Text = "&Find"
        Me.ToolTip1.SetToolTip(Me.Button11, "Find")
        '
        'Button12
        '
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button12.Location = New System.Drawing.Point(64, 424)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 24)
        Me.Button12.TabIndex = 7
        Me.Button12.Text = "&Add"
        Me.ToolTip1.SetToolTip(Me.Button12, "Add Your Own Words")
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button5.Location = New System.Drawing.Point(432, 424)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(48, 24)
        Me.Button5.TabIndex = 9
        Me.Button5.Text = "&Exit"
        Me.ToolTip1.SetToolTip(Me.Button5, "Close")
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Location = New System.Drawing.Point(160, 424)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(56, 24)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "&Counter"
        Me.ToolTip1.SetToolTip(Me.Button3, "Counter")
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button6.Location = New System.Drawing.Point(376, 424)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 24)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "&Help"
        Me.ToolTip1.SetToolTip(Me.Button6, "Help")
        '
        'Button10
        '
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button10.Location = New System.Drawing.Point(312, 424)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(56, 24)
        Me.Button10.TabIndex = 13
        Me.Button10.Text = "&Save"
        Me.ToolTip1.SetToolTip(Me.Button10, "Save on your desktop")
        '
        'Button13
        '
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button13.Location = New System.Drawing.Point(392, 320)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(80, 72)
        Me.Button13.TabIndex = 1
        Me.Button13.Text = "Change Password Setting"
        Me.ToolTip1.SetToolTip(Me.Button13, "Change Password Setting")
        '
        'Button14
        '
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button14.Location = New System.Drawing.Point(360, 144)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(72, 32)
        Me.Button14.TabIndex = 5
        Me.Button14.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.Button14, "Cancel")
        '
        'Pasorusu
        '
        Me.Pasorusu.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Pasorusu.Location = New System.Drawing.Point(280, 144)
        Me.Pasorusu.Name = "Pasorusu"
        Me.Pasorusu.Size = New System.Drawing.Size(64, 32)
        Me.Pasorusu.TabIndex = 4
        Me.Pasorusu.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.Pasorusu, "Enter")
        '
        'Button18
        '
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button18.Location = New System.Drawing.Point(400, 328)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(80, 72)
        Me.Button18.TabIndex = 1
        Me.Button18.Text = "Change Password Setting"
        Me.ToolTip1.SetToolTip(Me.Button18, "Change Password Setting")
        '
        'Button17
        '
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button17.Location = New System.Drawing.Point(360, 128)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(80, 24)
        Me.Button17.TabIndex = 5
        Me.Button17.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.Button17, "Cancel")
        '
        'EditGrisi
        '
        Me.EditGrisi.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EditGrisi.Location = New System.Drawing.Point(272, 128)
        Me.EditGrisi.Name = "EditGrisi"
        Me.EditGrisi.Size = New System.Drawing.Size(72, 24)
        Me.EditGrisi.TabIndex = 4
        Me.EditGrisi.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.EditGrisi, "Enter to Edit")
        '
        'Button20
        '
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button20.Location = New System.Drawing.Point(344, 472)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(64, 24)
        Me.Button20.TabIndex = 17
        Me.Button20.Text = "&P. Setup"
        Me.ToolTip1.SetToolTip(Me.Button20, "Change Password Setup")
        Me.Button20.Visible = False
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button8.Location = New System.Drawing.Point(240, 424)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(64, 24)
        Me.Button8.TabIndex = 12
        Me.Button8.Text = "&Login"
        Me.Button8.Visible = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Button13)
        Me.Panel5.Controls.Add(Me.GroupBox3)
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(490, 410)
        Me.Panel5.TabIndex = 14
        Me.Panel5.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(376, 312)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(2, 48)
        Me.Label13.TabIndex = 8
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(16, 312)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(360, 2)
        Me.Label12.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(256, 224)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(2, 88)
        Me.Label11.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(272, 224)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(208, 88)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "If your computer is been used by more then one user it is always good to keep you" & _
            "r dictionary under control. Once finished adding word(s) don't forget to logout." & _
            ""
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(16, 232)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(232, 80)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "If you choose With Password option dictionary will ask your password to add and e" & _
            "dit word(s) for per session . (Each time you close and open the program you need" & _
            " to re-enter your password)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 328)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(368, 72)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "You can make changes to your password setting to add word(s) with or without pass" & _
            "word by clicking CHANGE PASSWORD SETTING button. Password setting gives you optio" & _
            "ns to make changes to your current security setup ."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox3)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Button14)
        Me.GroupBox3.Controls.Add(Me.Pasorusu)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Pass)
        Me.GroupBox3.Controls.Add(Me.User)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox3.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(456, 200)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Login :"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(208, 128)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(36, 47)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 18)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "User Name :"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(8, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(184, 56)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "You have to login to be able to add word(s) to your dictionary ."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 18)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Password :"
        '
        'Pass
        '
        Me.Pass.Location = New System.Drawing.Point(120, 80)
        Me.Pass.MaxLength = 12
        Me.Pass.Name = "Pass"
        Me.Pass.PasswordChar = CType("*", Char)
        Me.Pass.Size = New System.Drawing.Size(312, 20)
        Me.Pass.TabIndex = 1
        Me.Pass.Text = ""
        '
        'User
        '
        Me.User.Location = New System.Drawing.Point(120, 40)
        Me.User.MaxLength = 12
        Me.User.Name = "User"
        Me.User.Size = New System.Drawing.Size(312, 20)
        Me.User.TabIndex = 0
        Me.User.Text = ""
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.Button18)
        Me.Panel6.Controls.Add(Me.GroupBox4)
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(490, 410)
        Me.Panel6.TabIndex = 15
        Me.Panel6.Visible = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(384, 320)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(2, 56)
        Me.Label22.TabIndex = 7
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Gray
        Me.Label21.Location = New System.Drawing.Point(16, 320)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(368, 2)
        Me.Label21.TabIndex = 6
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(224, 208)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(2, 112)
        Me.Label20.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.Location = New System.Drawing.Point(240, 216)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(232, 96)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "If your computer is been used by more then one user it is always good to keep you" & _
            "r dictionary under control. Once finished adding word(s) don't forget to logout." & _
            ""
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.Location = New System.Drawing.Point(16, 208)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(192, 104)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "If you choose With Password option dictionary will ask your password to add and e" & _
            "dit word(s) for per session . (Each time you close and open the program you need" & _
            " to re-enter your password)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 328)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(376, 72)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "You can make changes to your password setting to add word(s) with or without pass" & _
            "word by clicking CHANGE PASSWORD SETTING button. Password setting gives you optio" & _
            "ns to make changes to your current security setup ."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureBox2)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Button17)
        Me.GroupBox4.Controls.Add(Me.EditGrisi)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Sifresi)
        Me.GroupBox4.Controls.Add(Me.Kulanici)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox4.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(464, 184)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Login :"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(208, 120)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(36, 47)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(16, 120)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(168, 48)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "You have to login to be able to edit word(s) to your dictionary ."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(16, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 18)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Password :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(16, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 18)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "User Name :"
        '
        'Sifresi
        '
        Me.Sifresi.Location = New System.Drawing.Point(128, 80)
        Me.Sifresi.MaxLength = 12
        Me.Sifresi.Name = "Sifresi"
        Me.Sifresi.PasswordChar = CType("*", Char)
        Me.Sifresi.Size = New System.Drawing.Size(288, 20)
        Me.Sifresi.TabIndex = 1
        Me.Sifresi.Text = ""
        '
        'Kulanici
        '
        Me.Kulanici.Location = New System.Drawing.Point(128, 32)
        Me.Kulanici.MaxLength = 12
        Me.Kulanici.Name = "Kulanici"
        Me.Kulanici.Size = New System.Drawing.Size(288, 20)
        Me.Kulanici.TabIndex = 0
        Me.Kulanici.Text = ""
        '
        'Button19
        '
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button19.Location = New System.Drawing.Point(240, 472)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(64, 24)
        Me.Button19.TabIndex = 16
        Me.Button19.Text = "&Logout"
        Me.Button19.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Uyari
        '
        Me.Uyari.BackColor = System.Drawing.Color.Red
        Me.Uyari.Location = New System.Drawing.Point(240, 453)
        Me.Uyari.Name = "Uyari"
        Me.Uyari.Size = New System.Drawing.Size(64, 2)
        Me.Uyari.TabIndex = 18
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(492, 466)
        Me.Controls.Add(Me.Uyari)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RenbeRio Dictionary"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
