''' <summary>
''' The password setting: with a password, Add and Edit ask for the user name and password kept
''' in the registry once each run; without one, they open at once.
''' </summary>
Public Class Password
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents User As System.Windows.Forms.TextBox
    Friend WithEvents Pass As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

#Region "Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.User = New System.Windows.Forms.TextBox
        Me.Pass = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(16, 16)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(136, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "With Password"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(160, 16)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(136, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Without Password"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "User Name :"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Password :"
        '
        'User
        '
        Me.User.Location = New System.Drawing.Point(104, 56)
        Me.User.MaxLength = 12
        Me.User.Name = "User"
        Me.User.Size = New System.Drawing.Size(192, 20)
        Me.User.TabIndex = 3
        Me.User.Text = ""
        '
        'Pass
        '
        Me.Pass.Location = New System.Drawing.Point(104, 88)
        Me.Pass.MaxLength = 12
        Me.Pass.Name = "Pass"
        Me.Pass.PasswordChar = CType("*", Char)
        Me.Pass.Size = New System.Drawing.Size(192, 20)
        Me.Pass.TabIndex = 5
        Me.Pass.Text = ""
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(160, 128)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 24)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "OK"
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(232, 128)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 24)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Cancel"
        '
        'Password
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(312, 168)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Pass)
        Me.Controls.Add(Me.User)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Password"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Password Setup"
        Me.ResumeLayout(False)

    End Sub
#End Region

    ''' <summary>
    ''' The OK button acts on the choice. With a password, a blank or spaces-only user name or
    ''' password shows a message, focuses that box and leaves the form open. Otherwise the name and
    ''' password are stored as typed, without trimming, under the first CLSID key, and the AddEdit
    ''' value under the second key is removed. Without a password, the first key is deleted and
    ''' AddEdit is set to "Ok". The two keys therefore always end up in opposite states.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If RadioButton1.Checked Then
            If User.Text.Trim = "" Then
                MsgBox("You have to write a user name.")
                User.Focus()
                Exit Sub
            End If
            If Pass.Text.Trim = "" Then
                MsgBox("You have to write a password.")
                Pass.Focus()
                Exit Sub
            End If
            Dim keyUser As Microsoft.Win32.RegistryKey
            keyUser = Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("CLSID\{ECB444C0-E9A1-4c7c-9B3C-64C6D16C0708}")
            keyUser.SetValue("MicSoad", User.Text)
            keyUser.SetValue("MicSoPs", Pass.Text)
            keyUser.Close()
            ' CreateSubKey opens the key, or makes it if it is missing, so DeleteValue has a key
            ' to work on. The False argument means no exception is thrown when AddEdit is already
            ' absent.
            Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("CLSID\{AA830B48-698B-4dbc-AC04-F2B7DF9CBA1E}").DeleteValue("AddEdit", False)
            MsgBox("Your password setting is saved." & vbCrLf & "Login with your user name and password to add and edit.")
        Else
            ' Passing False means a missing key raises no exception, so choosing Without Password
            ' twice in a row still works.
            Microsoft.Win32.Registry.ClassesRoot.DeleteSubKey("CLSID\{ECB444C0-E9A1-4c7c-9B3C-64C6D16C0708}", False)
            Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("CLSID\{AA830B48-698B-4dbc-AC04-F2B7DF9CBA1E}").SetValue("AddEdit", "Ok")
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel closes the form without touching the registry.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
