Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets event handlers in this class attach through Handles clauses, so renaming or
    ''' removing any of these fields also breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' ToolTip1 is a single component that serves many controls. Text is attached to each control
    ''' through SetToolTip and shows while the pointer hovers, so one field covers the whole form.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A ContextMenu appears only when it is assigned to a control's ContextMenu property or shown
    ''' with Show. Each MenuItem field raises its own Click, so the order of these declarations
    ''' gives no menu structure.
    ''' </summary>
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem35 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A Button raises Click when pressed. If a form names it as its AcceptButton or CancelButton,
    ''' Enter or Esc also fires that same Click.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A RichTextBox keeps formatting alongside its text: Text returns the plain characters while
    ''' Rtf returns the formatted markup. Code that copies content must pick the property that keeps
    ''' what it needs.
    ''' </summary>
    Friend WithEvents Oku As System.Windows.Forms.RichTextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents reEntery As System.Windows.Forms.Button
    Friend WithEvents OnayBasligi As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OnayAyrintilari As System.Windows.Forms.RichTextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    ''' <summary>
    ''' The three ErrorVar PictureBox fields are separate controls, so showing or hiding one leaves
    ''' the other two as they were.
    ''' </summary>
    Friend WithEvents ErrorVar1 As System.Windows.Forms.PictureBox
    Friend WithEvents ErrorVar2 As System.Windows.Forms.PictureBox
    Friend WithEvents ErrorVar3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents MenuItem36 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem37 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Each dialog is one instance per form, so its last chosen colour or font stays in it between
    ''' openings.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem39 As System.Windows.Forms.MenuItem
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' These four LinkLabel fields are declared out of numeric order, so their order here says
    ''' nothing about their order on screen.
    ''' </summary>
    Friend WithEvents yaz1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' A LinkLabel reports clicks on its link text through LinkClicked, and the visited colour only
    ''' appears once code sets LinkVisited.
    ''' </summary>
    Friend WithEvents yaz2 As System.Windows.Forms.LinkLabel
    Friend WithEvents yaz4 As System.Windows.Forms.LinkLabel
    Friend WithEvents yaz3 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' These four PictureBox fields share a base name but are separate fields, not an array, so
    ''' code must refer to each one by name.
    ''' </summary>
    Friend WithEvents ard As System.Windows.Forms.PictureBox
    Friend WithEvents ard1 As System.Windows.Forms.PictureBox
    Friend WithEvents ard2 As System.Windows.Forms.PictureBox
    Friend WithEvents ard3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' TextBox.Text is always a String, so numbers typed here must be parsed before use and may
    ''' fail to parse.
    ''' </summary>
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    ''' <summary>
    ''' A ListBox reports SelectedIndex -1 and SelectedItem Nothing when no row is chosen, so code
    ''' reading the selection must handle that case first.
    ''' </summary>
    Friend WithEvents EditYapilcak As System.Windows.Forms.ListBox
    Friend WithEvents DeleteYap As System.Windows.Forms.Button
    Friend WithEvents SaveOlacakbu As System.Windows.Forms.Button
    Friend WithEvents SilinAdi As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    ''' <summary>
    ''' Hiding or disabling a Panel or GroupBox hides or disables every control placed inside it, so
    ''' one container can switch a whole group of inputs at once.
    ''' </summary>
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents User As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TextBox's Text is the string as typed whatever masking the box displays; masking changes
    ''' only what is drawn on screen.
    ''' </summary>
    Friend WithEvents Pass As System.Windows.Forms.TextBox
    Friend WithEvents Pasorusu As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents SifreDurumu As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Kulanici As System.Windows.Forms.TextBox
    Friend WithEvents Sifresi As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unlike the controls, this field is Private and has no WithEvents, so no Handles clause can
    ''' name it. A container disposes each component added to it when the container itself is
    ''' disposed.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Assigning a new object to a WithEvents field moves its Handles-clause handlers from the old
    ''' object to the new one, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents EditGrisi As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Uyari As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these menus and controls, not only
    ''' this form.
    ''' </summary>
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents ContextMenu3 As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' Unless its DropDownStyle is DropDownList, a ComboBox accepts typed text that is not in its
    ''' Items. Its Text and SelectedItem can therefore disagree, with SelectedIndex at -1.
    ''' </summary>
    Friend WithEvents Digerleri As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop, so its handler
    ''' may update controls directly. A slow handler delays both later ticks and the form's redraws,
    ''' and Interval is in milliseconds.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
