<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.play_lab = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.stop_lab = New System.Windows.Forms.Label
        Me.esc_lab = New System.Windows.Forms.Label
        Me.play_test = New System.Windows.Forms.Button
        Me.play_remote = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.stop_remote = New System.Windows.Forms.TextBox
        Me.esc_remote = New System.Windows.Forms.TextBox
        Me.zoom_remote = New System.Windows.Forms.TextBox
        Me.pgup_remote = New System.Windows.Forms.TextBox
        Me.zoom_lab = New System.Windows.Forms.Label
        Me.pgup_lab = New System.Windows.Forms.Label
        Me.pgdn_remote = New System.Windows.Forms.TextBox
        Me.repeat_remote = New System.Windows.Forms.TextBox
        Me.green_remote = New System.Windows.Forms.TextBox
        Me.red_remote = New System.Windows.Forms.TextBox
        Me.blue_remote = New System.Windows.Forms.TextBox
        Me.pgdn_lab = New System.Windows.Forms.Label
        Me.repeat_lab = New System.Windows.Forms.Label
        Me.yellow_remote = New System.Windows.Forms.TextBox
        Me.green_lab = New System.Windows.Forms.Label
        Me.yellow_lab = New System.Windows.Forms.Label
        Me.red_lab = New System.Windows.Forms.Label
        Me.blue_lab = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.mute_remote = New System.Windows.Forms.TextBox
        Me.backspace_remote = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.stop_test = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.mute_lab = New System.Windows.Forms.Label
        Me.pgdn_test = New System.Windows.Forms.Button
        Me.mute_test = New System.Windows.Forms.Button
        Me.repeat_test = New System.Windows.Forms.Button
        Me.blue_test = New System.Windows.Forms.Button
        Me.pgup_test = New System.Windows.Forms.Button
        Me.red_test = New System.Windows.Forms.Button
        Me.green_test = New System.Windows.Forms.Button
        Me.yellow_test = New System.Windows.Forms.Button
        Me.zoom_test = New System.Windows.Forms.Button
        Me.esc_test = New System.Windows.Forms.Button
        Me.SaveDia = New System.Windows.Forms.SaveFileDialog
        Me.backspace_lab = New System.Windows.Forms.Label
        Me.backspace_test = New System.Windows.Forms.Button
        Me.music_test = New System.Windows.Forms.Button
        Me.movie_test = New System.Windows.Forms.Button
        Me.help_test = New System.Windows.Forms.Button
        Me.setup_test = New System.Windows.Forms.Button
        Me.keya_test = New System.Windows.Forms.Button
        Me.del_test = New System.Windows.Forms.Button
        Me.keyc_test = New System.Windows.Forms.Button
        Me.keyb_test = New System.Windows.Forms.Button
        Me.photo_test = New System.Windows.Forms.Button
        Me.del_lab = New System.Windows.Forms.Label
        Me.setup_lab = New System.Windows.Forms.Label
        Me.help_lab = New System.Windows.Forms.Label
        Me.keyc_lab = New System.Windows.Forms.Label
        Me.keyb_lab = New System.Windows.Forms.Label
        Me.del_remote = New System.Windows.Forms.TextBox
        Me.setup_remote = New System.Windows.Forms.TextBox
        Me.help_remote = New System.Windows.Forms.TextBox
        Me.keyc_remote = New System.Windows.Forms.TextBox
        Me.keyb_remote = New System.Windows.Forms.TextBox
        Me.keya_lab = New System.Windows.Forms.Label
        Me.movie_lab = New System.Windows.Forms.Label
        Me.keya_remote = New System.Windows.Forms.TextBox
        Me.movie_remote = New System.Windows.Forms.TextBox
        Me.music_remote = New System.Windows.Forms.TextBox
        Me.photo_remote = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.home_remote = New System.Windows.Forms.TextBox
        Me.home_test = New System.Windows.Forms.Button
        Me.music_lab = New System.Windows.Forms.Label
        Me.photo_lab = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.home_lab = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.back_test = New System.Windows.Forms.Button
        Me.back_lab = New System.Windows.Forms.Label
        Me.back_remote = New System.Windows.Forms.TextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(16, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(469, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "With this little application, you'll able to find all TVID codes for your Syabas " & _
            "player."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(622, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "TVID are specific codes introduced by Syabas to interact with your remote (you c" & _
            "an press a button to perform a specific action)."
        '
        'play_lab
        '
        Me.play_lab.AutoSize = True
        Me.play_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.play_lab.Location = New System.Drawing.Point(16, 208)
        Me.play_lab.Name = "play_lab"
        Me.play_lab.Size = New System.Drawing.Size(27, 13)
        Me.play_lab.TabIndex = 2
        Me.play_lab.Text = "play"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.LightBlue
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "TVID"
        '
        'stop_lab
        '
        Me.stop_lab.AutoSize = True
        Me.stop_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stop_lab.Location = New System.Drawing.Point(16, 233)
        Me.stop_lab.Name = "stop_lab"
        Me.stop_lab.Size = New System.Drawing.Size(28, 13)
        Me.stop_lab.TabIndex = 4
        Me.stop_lab.Text = "stop"
        '
        'esc_lab
        '
        Me.esc_lab.AutoSize = True
        Me.esc_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.esc_lab.Location = New System.Drawing.Point(16, 259)
        Me.esc_lab.Name = "esc_lab"
        Me.esc_lab.Size = New System.Drawing.Size(23, 13)
        Me.esc_lab.TabIndex = 5
        Me.esc_lab.Text = "esc"
        '
        'play_test
        '
        Me.play_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.play_test.Location = New System.Drawing.Point(76, 203)
        Me.play_test.Name = "play_test"
        Me.play_test.Size = New System.Drawing.Size(36, 22)
        Me.play_test.TabIndex = 6
        Me.play_test.Text = "test"
        Me.play_test.UseVisualStyleBackColor = True
        '
        'play_remote
        '
        Me.play_remote.Location = New System.Drawing.Point(124, 205)
        Me.play_remote.Name = "play_remote"
        Me.play_remote.Size = New System.Drawing.Size(148, 20)
        Me.play_remote.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.LightBlue
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(121, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Remote button name"
        '
        'stop_remote
        '
        Me.stop_remote.Location = New System.Drawing.Point(124, 230)
        Me.stop_remote.Name = "stop_remote"
        Me.stop_remote.Size = New System.Drawing.Size(148, 20)
        Me.stop_remote.TabIndex = 9
        '
        'esc_remote
        '
        Me.esc_remote.Location = New System.Drawing.Point(124, 256)
        Me.esc_remote.Name = "esc_remote"
        Me.esc_remote.Size = New System.Drawing.Size(148, 20)
        Me.esc_remote.TabIndex = 10
        '
        'zoom_remote
        '
        Me.zoom_remote.Location = New System.Drawing.Point(124, 282)
        Me.zoom_remote.Name = "zoom_remote"
        Me.zoom_remote.Size = New System.Drawing.Size(148, 20)
        Me.zoom_remote.TabIndex = 11
        '
        'pgup_remote
        '
        Me.pgup_remote.Location = New System.Drawing.Point(124, 308)
        Me.pgup_remote.Name = "pgup_remote"
        Me.pgup_remote.Size = New System.Drawing.Size(148, 20)
        Me.pgup_remote.TabIndex = 12
        '
        'zoom_lab
        '
        Me.zoom_lab.AutoSize = True
        Me.zoom_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zoom_lab.Location = New System.Drawing.Point(16, 285)
        Me.zoom_lab.Name = "zoom_lab"
        Me.zoom_lab.Size = New System.Drawing.Size(32, 13)
        Me.zoom_lab.TabIndex = 13
        Me.zoom_lab.Text = "zoom"
        '
        'pgup_lab
        '
        Me.pgup_lab.AutoSize = True
        Me.pgup_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pgup_lab.Location = New System.Drawing.Point(16, 311)
        Me.pgup_lab.Name = "pgup_lab"
        Me.pgup_lab.Size = New System.Drawing.Size(31, 13)
        Me.pgup_lab.TabIndex = 14
        Me.pgup_lab.Text = "pgup"
        '
        'pgdn_remote
        '
        Me.pgdn_remote.Location = New System.Drawing.Point(124, 334)
        Me.pgdn_remote.Name = "pgdn_remote"
        Me.pgdn_remote.Size = New System.Drawing.Size(148, 20)
        Me.pgdn_remote.TabIndex = 15
        '
        'repeat_remote
        '
        Me.repeat_remote.Location = New System.Drawing.Point(124, 360)
        Me.repeat_remote.Name = "repeat_remote"
        Me.repeat_remote.Size = New System.Drawing.Size(148, 20)
        Me.repeat_remote.TabIndex = 16
        '
        'green_remote
        '
        Me.green_remote.Location = New System.Drawing.Point(124, 386)
        Me.green_remote.Name = "green_remote"
        Me.green_remote.Size = New System.Drawing.Size(148, 20)
        Me.green_remote.TabIndex = 17
        '
        'red_remote
        '
        Me.red_remote.Location = New System.Drawing.Point(124, 412)
        Me.red_remote.Name = "red_remote"
        Me.red_remote.Size = New System.Drawing.Size(148, 20)
        Me.red_remote.TabIndex = 18
        '
        'blue_remote
        '
        Me.blue_remote.Location = New System.Drawing.Point(124, 438)
        Me.blue_remote.Name = "blue_remote"
        Me.blue_remote.Size = New System.Drawing.Size(148, 20)
        Me.blue_remote.TabIndex = 19
        '
        'pgdn_lab
        '
        Me.pgdn_lab.AutoSize = True
        Me.pgdn_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pgdn_lab.Location = New System.Drawing.Point(16, 337)
        Me.pgdn_lab.Name = "pgdn_lab"
        Me.pgdn_lab.Size = New System.Drawing.Size(31, 13)
        Me.pgdn_lab.TabIndex = 20
        Me.pgdn_lab.Text = "pgdn"
        '
        'repeat_lab
        '
        Me.repeat_lab.AutoSize = True
        Me.repeat_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repeat_lab.Location = New System.Drawing.Point(16, 363)
        Me.repeat_lab.Name = "repeat_lab"
        Me.repeat_lab.Size = New System.Drawing.Size(39, 13)
        Me.repeat_lab.TabIndex = 21
        Me.repeat_lab.Text = "repeat"
        '
        'yellow_remote
        '
        Me.yellow_remote.Location = New System.Drawing.Point(124, 464)
        Me.yellow_remote.Name = "yellow_remote"
        Me.yellow_remote.Size = New System.Drawing.Size(148, 20)
        Me.yellow_remote.TabIndex = 22
        '
        'green_lab
        '
        Me.green_lab.AutoSize = True
        Me.green_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.green_lab.Location = New System.Drawing.Point(16, 389)
        Me.green_lab.Name = "green_lab"
        Me.green_lab.Size = New System.Drawing.Size(35, 13)
        Me.green_lab.TabIndex = 23
        Me.green_lab.Text = "green"
        '
        'yellow_lab
        '
        Me.yellow_lab.AutoSize = True
        Me.yellow_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yellow_lab.Location = New System.Drawing.Point(16, 467)
        Me.yellow_lab.Name = "yellow_lab"
        Me.yellow_lab.Size = New System.Drawing.Size(37, 13)
        Me.yellow_lab.TabIndex = 24
        Me.yellow_lab.Text = "yellow"
        '
        'red_lab
        '
        Me.red_lab.AutoSize = True
        Me.red_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.red_lab.Location = New System.Drawing.Point(16, 415)
        Me.red_lab.Name = "red_lab"
        Me.red_lab.Size = New System.Drawing.Size(23, 13)
        Me.red_lab.TabIndex = 24
        Me.red_lab.Text = "red"
        '
        'blue_lab
        '
        Me.blue_lab.AutoSize = True
        Me.blue_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.blue_lab.Location = New System.Drawing.Point(16, 441)
        Me.blue_lab.Name = "blue_lab"
        Me.blue_lab.Size = New System.Drawing.Size(27, 13)
        Me.blue_lab.TabIndex = 25
        Me.blue_lab.Text = "blue"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(485, 563)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(153, 30)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "Write results to file"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'mute_remote
        '
        Me.mute_remote.Location = New System.Drawing.Point(124, 490)
        Me.mute_remote.Name = "mute_remote"
        Me.mute_remote.Size = New System.Drawing.Size(148, 20)
        Me.mute_remote.TabIndex = 27
        '
        'backspace_remote
        '
        Me.backspace_remote.Location = New System.Drawing.Point(124, 516)
        Me.backspace_remote.Name = "backspace_remote"
        Me.backspace_remote.Size = New System.Drawing.Size(148, 20)
        Me.backspace_remote.TabIndex = 28
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Instructions"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(369, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "1. Open your player : a ""TVID_Test"" entry should appear (don't go in now!)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(268, 13)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "2. Click the ""Test"" button of the TVID you want to test"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 89)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(233, 13)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "3. Open the server ""TVID_Test"" on your player"
        '
        'stop_test
        '
        Me.stop_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.stop_test.Location = New System.Drawing.Point(76, 228)
        Me.stop_test.Name = "stop_test"
        Me.stop_test.Size = New System.Drawing.Size(36, 22)
        Me.stop_test.TabIndex = 34
        Me.stop_test.Text = "test"
        Me.stop_test.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 102)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(372, 13)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "4. Start pressing remote keys one by one until a ""Success"" page is displayed"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 115)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(293, 13)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "5. Write the remote button name in front of the TVID below"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(430, 13)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "6. Click on another TVID ""test"" button, and then refresh your player (hit refresh" & _
            " button)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 141)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 13)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "... etc ... etc ..."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(16, 154)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(257, 13)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "7. When done, click the ""Write results to file"" button"
        '
        'mute_lab
        '
        Me.mute_lab.AutoSize = True
        Me.mute_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mute_lab.Location = New System.Drawing.Point(16, 493)
        Me.mute_lab.Name = "mute_lab"
        Me.mute_lab.Size = New System.Drawing.Size(31, 13)
        Me.mute_lab.TabIndex = 40
        Me.mute_lab.Text = "mute"
        '
        'pgdn_test
        '
        Me.pgdn_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.pgdn_test.Location = New System.Drawing.Point(76, 332)
        Me.pgdn_test.Name = "pgdn_test"
        Me.pgdn_test.Size = New System.Drawing.Size(36, 22)
        Me.pgdn_test.TabIndex = 41
        Me.pgdn_test.Text = "test"
        Me.pgdn_test.UseVisualStyleBackColor = True
        '
        'mute_test
        '
        Me.mute_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.mute_test.Location = New System.Drawing.Point(76, 488)
        Me.mute_test.Name = "mute_test"
        Me.mute_test.Size = New System.Drawing.Size(36, 22)
        Me.mute_test.TabIndex = 42
        Me.mute_test.Text = "test"
        Me.mute_test.UseVisualStyleBackColor = True
        '
        'repeat_test
        '
        Me.repeat_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.repeat_test.Location = New System.Drawing.Point(76, 358)
        Me.repeat_test.Name = "repeat_test"
        Me.repeat_test.Size = New System.Drawing.Size(36, 22)
        Me.repeat_test.TabIndex = 43
        Me.repeat_test.Text = "test"
        Me.repeat_test.UseVisualStyleBackColor = True
        '
        'blue_test
        '
        Me.blue_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.blue_test.Location = New System.Drawing.Point(76, 436)
        Me.blue_test.Name = "blue_test"
        Me.blue_test.Size = New System.Drawing.Size(36, 22)
        Me.blue_test.TabIndex = 44
        Me.blue_test.Text = "test"
        Me.blue_test.UseVisualStyleBackColor = True
        '
        'pgup_test
        '
        Me.pgup_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.pgup_test.Location = New System.Drawing.Point(76, 306)
        Me.pgup_test.Name = "pgup_test"
        Me.pgup_test.Size = New System.Drawing.Size(36, 22)
        Me.pgup_test.TabIndex = 45
        Me.pgup_test.Text = "test"
        Me.pgup_test.UseVisualStyleBackColor = True
        '
        'red_test
        '
        Me.red_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.red_test.Location = New System.Drawing.Point(76, 410)
        Me.red_test.Name = "red_test"
        Me.red_test.Size = New System.Drawing.Size(36, 22)
        Me.red_test.TabIndex = 46
        Me.red_test.Text = "test"
        Me.red_test.UseVisualStyleBackColor = True
        '
        'green_test
        '
        Me.green_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.green_test.Location = New System.Drawing.Point(76, 384)
        Me.green_test.Name = "green_test"
        Me.green_test.Size = New System.Drawing.Size(36, 22)
        Me.green_test.TabIndex = 47
        Me.green_test.Text = "test"
        Me.green_test.UseVisualStyleBackColor = True
        '
        'yellow_test
        '
        Me.yellow_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.yellow_test.Location = New System.Drawing.Point(76, 462)
        Me.yellow_test.Name = "yellow_test"
        Me.yellow_test.Size = New System.Drawing.Size(36, 22)
        Me.yellow_test.TabIndex = 48
        Me.yellow_test.Text = "test"
        Me.yellow_test.UseVisualStyleBackColor = True
        '
        'zoom_test
        '
        Me.zoom_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.zoom_test.Location = New System.Drawing.Point(76, 280)
        Me.zoom_test.Name = "zoom_test"
        Me.zoom_test.Size = New System.Drawing.Size(36, 22)
        Me.zoom_test.TabIndex = 49
        Me.zoom_test.Text = "test"
        Me.zoom_test.UseVisualStyleBackColor = True
        '
        'esc_test
        '
        Me.esc_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.esc_test.Location = New System.Drawing.Point(76, 254)
        Me.esc_test.Name = "esc_test"
        Me.esc_test.Size = New System.Drawing.Size(36, 22)
        Me.esc_test.TabIndex = 50
        Me.esc_test.Text = "test"
        Me.esc_test.UseVisualStyleBackColor = True
        '
        'SaveDia
        '
        '
        'backspace_lab
        '
        Me.backspace_lab.AutoSize = True
        Me.backspace_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.backspace_lab.Location = New System.Drawing.Point(16, 519)
        Me.backspace_lab.Name = "backspace_lab"
        Me.backspace_lab.Size = New System.Drawing.Size(57, 13)
        Me.backspace_lab.TabIndex = 51
        Me.backspace_lab.Text = "backspace"
        '
        'backspace_test
        '
        Me.backspace_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.backspace_test.Location = New System.Drawing.Point(76, 514)
        Me.backspace_test.Name = "backspace_test"
        Me.backspace_test.Size = New System.Drawing.Size(36, 22)
        Me.backspace_test.TabIndex = 52
        Me.backspace_test.Text = "test"
        Me.backspace_test.UseVisualStyleBackColor = True
        '
        'music_test
        '
        Me.music_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.music_test.Location = New System.Drawing.Point(390, 254)
        Me.music_test.Name = "music_test"
        Me.music_test.Size = New System.Drawing.Size(36, 22)
        Me.music_test.TabIndex = 91
        Me.music_test.Text = "test"
        Me.music_test.UseVisualStyleBackColor = True
        '
        'movie_test
        '
        Me.movie_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.movie_test.Location = New System.Drawing.Point(390, 280)
        Me.movie_test.Name = "movie_test"
        Me.movie_test.Size = New System.Drawing.Size(36, 22)
        Me.movie_test.TabIndex = 90
        Me.movie_test.Text = "test"
        Me.movie_test.UseVisualStyleBackColor = True
        '
        'help_test
        '
        Me.help_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.help_test.Location = New System.Drawing.Point(390, 384)
        Me.help_test.Name = "help_test"
        Me.help_test.Size = New System.Drawing.Size(36, 22)
        Me.help_test.TabIndex = 88
        Me.help_test.Text = "test"
        Me.help_test.UseVisualStyleBackColor = True
        '
        'setup_test
        '
        Me.setup_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.setup_test.Location = New System.Drawing.Point(390, 410)
        Me.setup_test.Name = "setup_test"
        Me.setup_test.Size = New System.Drawing.Size(36, 22)
        Me.setup_test.TabIndex = 87
        Me.setup_test.Text = "test"
        Me.setup_test.UseVisualStyleBackColor = True
        '
        'keya_test
        '
        Me.keya_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.keya_test.Location = New System.Drawing.Point(390, 306)
        Me.keya_test.Name = "keya_test"
        Me.keya_test.Size = New System.Drawing.Size(36, 22)
        Me.keya_test.TabIndex = 86
        Me.keya_test.Text = "test"
        Me.keya_test.UseVisualStyleBackColor = True
        '
        'del_test
        '
        Me.del_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.del_test.Location = New System.Drawing.Point(390, 436)
        Me.del_test.Name = "del_test"
        Me.del_test.Size = New System.Drawing.Size(36, 22)
        Me.del_test.TabIndex = 85
        Me.del_test.Text = "test"
        Me.del_test.UseVisualStyleBackColor = True
        '
        'keyc_test
        '
        Me.keyc_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.keyc_test.Location = New System.Drawing.Point(390, 358)
        Me.keyc_test.Name = "keyc_test"
        Me.keyc_test.Size = New System.Drawing.Size(36, 22)
        Me.keyc_test.TabIndex = 84
        Me.keyc_test.Text = "test"
        Me.keyc_test.UseVisualStyleBackColor = True
        '
        'keyb_test
        '
        Me.keyb_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.keyb_test.Location = New System.Drawing.Point(390, 332)
        Me.keyb_test.Name = "keyb_test"
        Me.keyb_test.Size = New System.Drawing.Size(36, 22)
        Me.keyb_test.TabIndex = 82
        Me.keyb_test.Text = "test"
        Me.keyb_test.UseVisualStyleBackColor = True
        '
        'photo_test
        '
        Me.photo_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.photo_test.Location = New System.Drawing.Point(390, 228)
        Me.photo_test.Name = "photo_test"
        Me.photo_test.Size = New System.Drawing.Size(36, 22)
        Me.photo_test.TabIndex = 80
        Me.photo_test.Text = "test"
        Me.photo_test.UseVisualStyleBackColor = True
        '
        'del_lab
        '
        Me.del_lab.AutoSize = True
        Me.del_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.del_lab.Location = New System.Drawing.Point(330, 441)
        Me.del_lab.Name = "del_lab"
        Me.del_lab.Size = New System.Drawing.Size(21, 13)
        Me.del_lab.TabIndex = 77
        Me.del_lab.Text = "del"
        '
        'setup_lab
        '
        Me.setup_lab.AutoSize = True
        Me.setup_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.setup_lab.Location = New System.Drawing.Point(330, 415)
        Me.setup_lab.Name = "setup_lab"
        Me.setup_lab.Size = New System.Drawing.Size(34, 13)
        Me.setup_lab.TabIndex = 75
        Me.setup_lab.Text = "setup"
        '
        'help_lab
        '
        Me.help_lab.AutoSize = True
        Me.help_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.help_lab.Location = New System.Drawing.Point(330, 389)
        Me.help_lab.Name = "help_lab"
        Me.help_lab.Size = New System.Drawing.Size(27, 13)
        Me.help_lab.TabIndex = 74
        Me.help_lab.Text = "help"
        '
        'keyc_lab
        '
        Me.keyc_lab.AutoSize = True
        Me.keyc_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyc_lab.Location = New System.Drawing.Point(330, 363)
        Me.keyc_lab.Name = "keyc_lab"
        Me.keyc_lab.Size = New System.Drawing.Size(35, 13)
        Me.keyc_lab.TabIndex = 72
        Me.keyc_lab.Text = "key_c"
        '
        'keyb_lab
        '
        Me.keyb_lab.AutoSize = True
        Me.keyb_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyb_lab.Location = New System.Drawing.Point(330, 337)
        Me.keyb_lab.Name = "keyb_lab"
        Me.keyb_lab.Size = New System.Drawing.Size(36, 13)
        Me.keyb_lab.TabIndex = 71
        Me.keyb_lab.Text = "key_b"
        '
        'del_remote
        '
        Me.del_remote.Location = New System.Drawing.Point(438, 438)
        Me.del_remote.Name = "del_remote"
        Me.del_remote.Size = New System.Drawing.Size(148, 20)
        Me.del_remote.TabIndex = 70
        '
        'setup_remote
        '
        Me.setup_remote.Location = New System.Drawing.Point(438, 412)
        Me.setup_remote.Name = "setup_remote"
        Me.setup_remote.Size = New System.Drawing.Size(148, 20)
        Me.setup_remote.TabIndex = 69
        '
        'help_remote
        '
        Me.help_remote.Location = New System.Drawing.Point(438, 386)
        Me.help_remote.Name = "help_remote"
        Me.help_remote.Size = New System.Drawing.Size(148, 20)
        Me.help_remote.TabIndex = 68
        '
        'keyc_remote
        '
        Me.keyc_remote.Location = New System.Drawing.Point(438, 360)
        Me.keyc_remote.Name = "keyc_remote"
        Me.keyc_remote.Size = New System.Drawing.Size(148, 20)
        Me.keyc_remote.TabIndex = 67
        '
        'keyb_remote
        '
        Me.keyb_remote.Location = New System.Drawing.Point(438, 334)
        Me.keyb_remote.Name = "keyb_remote"
        Me.keyb_remote.Size = New System.Drawing.Size(148, 20)
        Me.keyb_remote.TabIndex = 66
        '
        'keya_lab
        '
        Me.keya_lab.AutoSize = True
        Me.keya_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keya_lab.Location = New System.Drawing.Point(330, 311)
        Me.keya_lab.Name = "keya_lab"
        Me.keya_lab.Size = New System.Drawing.Size(36, 13)
        Me.keya_lab.TabIndex = 65
        Me.keya_lab.Text = "key_a"
        '
        'movie_lab
        '
        Me.movie_lab.AutoSize = True
        Me.movie_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.movie_lab.Location = New System.Drawing.Point(330, 285)
        Me.movie_lab.Name = "movie_lab"
        Me.movie_lab.Size = New System.Drawing.Size(35, 13)
        Me.movie_lab.TabIndex = 64
        Me.movie_lab.Text = "movie"
        '
        'keya_remote
        '
        Me.keya_remote.Location = New System.Drawing.Point(438, 308)
        Me.keya_remote.Name = "keya_remote"
        Me.keya_remote.Size = New System.Drawing.Size(148, 20)
        Me.keya_remote.TabIndex = 63
        '
        'movie_remote
        '
        Me.movie_remote.Location = New System.Drawing.Point(438, 282)
        Me.movie_remote.Name = "movie_remote"
        Me.movie_remote.Size = New System.Drawing.Size(148, 20)
        Me.movie_remote.TabIndex = 62
        '
        'music_remote
        '
        Me.music_remote.Location = New System.Drawing.Point(438, 256)
        Me.music_remote.Name = "music_remote"
        Me.music_remote.Size = New System.Drawing.Size(148, 20)
        Me.music_remote.TabIndex = 61
        '
        'photo_remote
        '
        Me.photo_remote.Location = New System.Drawing.Point(438, 230)
        Me.photo_remote.Name = "photo_remote"
        Me.photo_remote.Size = New System.Drawing.Size(148, 20)
        Me.photo_remote.TabIndex = 60
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.LightBlue
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(435, 184)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(128, 13)
        Me.Label24.TabIndex = 59
        Me.Label24.Text = "Remote button name"
        '
        'home_remote
        '
        Me.home_remote.Location = New System.Drawing.Point(438, 205)
        Me.home_remote.Name = "home_remote"
        Me.home_remote.Size = New System.Drawing.Size(148, 20)
        Me.home_remote.TabIndex = 58
        '
        'home_test
        '
        Me.home_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.home_test.Location = New System.Drawing.Point(390, 203)
        Me.home_test.Name = "home_test"
        Me.home_test.Size = New System.Drawing.Size(36, 22)
        Me.home_test.TabIndex = 57
        Me.home_test.Text = "test"
        Me.home_test.UseVisualStyleBackColor = True
        '
        'music_lab
        '
        Me.music_lab.AutoSize = True
        Me.music_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.music_lab.Location = New System.Drawing.Point(330, 259)
        Me.music_lab.Name = "music_lab"
        Me.music_lab.Size = New System.Drawing.Size(33, 13)
        Me.music_lab.TabIndex = 56
        Me.music_lab.Text = "music"
        '
        'photo_lab
        '
        Me.photo_lab.AutoSize = True
        Me.photo_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.photo_lab.Location = New System.Drawing.Point(330, 233)
        Me.photo_lab.Name = "photo_lab"
        Me.photo_lab.Size = New System.Drawing.Size(35, 13)
        Me.photo_lab.TabIndex = 55
        Me.photo_lab.Text = "photo"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.LightBlue
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(330, 184)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 13)
        Me.Label27.TabIndex = 54
        Me.Label27.Text = "TVID"
        '
        'home_lab
        '
        Me.home_lab.AutoSize = True
        Me.home_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.home_lab.Location = New System.Drawing.Point(330, 208)
        Me.home_lab.Name = "home_lab"
        Me.home_lab.Size = New System.Drawing.Size(33, 13)
        Me.home_lab.TabIndex = 53
        Me.home_lab.Text = "home"
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Location = New System.Drawing.Point(1, 549)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(650, 2)
        Me.Label29.TabIndex = 94
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(12, 563)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(71, 30)
        Me.Button15.TabIndex = 95
        Me.Button15.Text = "About"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(409, 563)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(70, 30)
        Me.Button16.TabIndex = 96
        Me.Button16.Text = "Exit"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(330, 493)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(204, 39)
        Me.Label14.TabIndex = 97
        Me.Label14.Text = "Note : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Some TVID should not need to be tested " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(such as ""right"", ""up"" ...)"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.LightBlue
        Me.PictureBox1.Location = New System.Drawing.Point(12, 181)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(260, 19)
        Me.PictureBox1.TabIndex = 98
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.LightBlue
        Me.PictureBox2.Location = New System.Drawing.Point(326, 181)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(260, 19)
        Me.PictureBox2.TabIndex = 99
        Me.PictureBox2.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.LightBlue
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(391, 184)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 13)
        Me.Label15.TabIndex = 100
        Me.Label15.Text = "Test"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.LightBlue
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(78, 184)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 13)
        Me.Label18.TabIndex = 101
        Me.Label18.Text = "Test"
        '
        'back_test
        '
        Me.back_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.back_test.Location = New System.Drawing.Point(390, 462)
        Me.back_test.Name = "back_test"
        Me.back_test.Size = New System.Drawing.Size(36, 22)
        Me.back_test.TabIndex = 104
        Me.back_test.Text = "test"
        Me.back_test.UseVisualStyleBackColor = True
        '
        'back_lab
        '
        Me.back_lab.AutoSize = True
        Me.back_lab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.back_lab.Location = New System.Drawing.Point(330, 467)
        Me.back_lab.Name = "back_lab"
        Me.back_lab.Size = New System.Drawing.Size(29, 13)
        Me.back_lab.TabIndex = 103
        Me.back_lab.Text = "back"
        '
        'back_remote
        '
        Me.back_remote.Location = New System.Drawing.Point(438, 464)
        Me.back_remote.Name = "back_remote"
        Me.back_remote.Size = New System.Drawing.Size(148, 20)
        Me.back_remote.TabIndex = 102
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 605)
        Me.Controls.Add(Me.back_test)
        Me.Controls.Add(Me.back_lab)
        Me.Controls.Add(Me.back_remote)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.music_test)
        Me.Controls.Add(Me.movie_test)
        Me.Controls.Add(Me.help_test)
        Me.Controls.Add(Me.setup_test)
        Me.Controls.Add(Me.keya_test)
        Me.Controls.Add(Me.del_test)
        Me.Controls.Add(Me.keyc_test)
        Me.Controls.Add(Me.keyb_test)
        Me.Controls.Add(Me.photo_test)
        Me.Controls.Add(Me.del_lab)
        Me.Controls.Add(Me.setup_lab)
        Me.Controls.Add(Me.help_lab)
        Me.Controls.Add(Me.keyc_lab)
        Me.Controls.Add(Me.keyb_lab)
        Me.Controls.Add(Me.del_remote)
        Me.Controls.Add(Me.setup_remote)
        Me.Controls.Add(Me.help_remote)
        Me.Controls.Add(Me.keyc_remote)
        Me.Controls.Add(Me.keyb_remote)
        Me.Controls.Add(Me.keya_lab)
        Me.Controls.Add(Me.movie_lab)
        Me.Controls.Add(Me.keya_remote)
        Me.Controls.Add(Me.movie_remote)
        Me.Controls.Add(Me.music_remote)
        Me.Controls.Add(Me.photo_remote)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.home_remote)
        Me.Controls.Add(Me.home_test)
        Me.Controls.Add(Me.music_lab)
        Me.Controls.Add(Me.photo_lab)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.home_lab)
        Me.Controls.Add(Me.backspace_test)
        Me.Controls.Add(Me.backspace_lab)
        Me.Controls.Add(Me.esc_test)
        Me.Controls.Add(Me.zoom_test)
        Me.Controls.Add(Me.yellow_test)
        Me.Controls.Add(Me.green_test)
        Me.Controls.Add(Me.red_test)
        Me.Controls.Add(Me.pgup_test)
        Me.Controls.Add(Me.blue_test)
        Me.Controls.Add(Me.repeat_test)
        Me.Controls.Add(Me.mute_test)
        Me.Controls.Add(Me.pgdn_test)
        Me.Controls.Add(Me.mute_lab)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.stop_test)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.backspace_remote)
        Me.Controls.Add(Me.mute_remote)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.blue_lab)
        Me.Controls.Add(Me.red_lab)
        Me.Controls.Add(Me.yellow_lab)
        Me.Controls.Add(Me.green_lab)
        Me.Controls.Add(Me.yellow_remote)
        Me.Controls.Add(Me.repeat_lab)
        Me.Controls.Add(Me.pgdn_lab)
        Me.Controls.Add(Me.blue_remote)
        Me.Controls.Add(Me.red_remote)
        Me.Controls.Add(Me.green_remote)
        Me.Controls.Add(Me.repeat_remote)
        Me.Controls.Add(Me.pgdn_remote)
        Me.Controls.Add(Me.pgup_lab)
        Me.Controls.Add(Me.zoom_lab)
        Me.Controls.Add(Me.pgup_remote)
        Me.Controls.Add(Me.zoom_remote)
        Me.Controls.Add(Me.esc_remote)
        Me.Controls.Add(Me.stop_remote)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.play_remote)
        Me.Controls.Add(Me.play_test)
        Me.Controls.Add(Me.esc_lab)
        Me.Controls.Add(Me.stop_lab)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.play_lab)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Syabas TVID"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents play_lab As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents stop_lab As System.Windows.Forms.Label
    Friend WithEvents esc_lab As System.Windows.Forms.Label
    Friend WithEvents play_test As System.Windows.Forms.Button
    Friend WithEvents play_remote As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents stop_remote As System.Windows.Forms.TextBox
    Friend WithEvents esc_remote As System.Windows.Forms.TextBox
    Friend WithEvents zoom_remote As System.Windows.Forms.TextBox
    Friend WithEvents pgup_remote As System.Windows.Forms.TextBox
    Friend WithEvents zoom_lab As System.Windows.Forms.Label
    Friend WithEvents pgup_lab As System.Windows.Forms.Label
    Friend WithEvents pgdn_remote As System.Windows.Forms.TextBox
    Friend WithEvents repeat_remote As System.Windows.Forms.TextBox
    Friend WithEvents green_remote As System.Windows.Forms.TextBox
    Friend WithEvents red_remote As System.Windows.Forms.TextBox
    Friend WithEvents blue_remote As System.Windows.Forms.TextBox
    Friend WithEvents pgdn_lab As System.Windows.Forms.Label
    Friend WithEvents repeat_lab As System.Windows.Forms.Label
    Friend WithEvents yellow_remote As System.Windows.Forms.TextBox
    Friend WithEvents green_lab As System.Windows.Forms.Label
    Friend WithEvents yellow_lab As System.Windows.Forms.Label
    Friend WithEvents red_lab As System.Windows.Forms.Label
    Friend WithEvents blue_lab As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents mute_remote As System.Windows.Forms.TextBox
    Friend WithEvents backspace_remote As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents stop_test As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents mute_lab As System.Windows.Forms.Label
    Friend WithEvents pgdn_test As System.Windows.Forms.Button
    Friend WithEvents mute_test As System.Windows.Forms.Button
    Friend WithEvents repeat_test As System.Windows.Forms.Button
    Friend WithEvents blue_test As System.Windows.Forms.Button
    Friend WithEvents pgup_test As System.Windows.Forms.Button
    Friend WithEvents red_test As System.Windows.Forms.Button
    Friend WithEvents green_test As System.Windows.Forms.Button
    Friend WithEvents yellow_test As System.Windows.Forms.Button
    Friend WithEvents zoom_test As System.Windows.Forms.Button
    Friend WithEvents esc_test As System.Windows.Forms.Button
    Friend WithEvents SaveDia As System.Windows.Forms.SaveFileDialog
    Friend WithEvents backspace_lab As System.Windows.Forms.Label
    Friend WithEvents backspace_test As System.Windows.Forms.Button
    Friend WithEvents music_test As System.Windows.Forms.Button
    Friend WithEvents movie_test As System.Windows.Forms.Button
    Friend WithEvents help_test As System.Windows.Forms.Button
    Friend WithEvents setup_test As System.Windows.Forms.Button
    Friend WithEvents keya_test As System.Windows.Forms.Button
    Friend WithEvents del_test As System.Windows.Forms.Button
    Friend WithEvents keyc_test As System.Windows.Forms.Button
    Friend WithEvents keyb_test As System.Windows.Forms.Button
    Friend WithEvents photo_test As System.Windows.Forms.Button
    Friend WithEvents del_lab As System.Windows.Forms.Label
    Friend WithEvents setup_lab As System.Windows.Forms.Label
    Friend WithEvents help_lab As System.Windows.Forms.Label
    Friend WithEvents keyc_lab As System.Windows.Forms.Label
    Friend WithEvents keyb_lab As System.Windows.Forms.Label
    Friend WithEvents del_remote As System.Windows.Forms.TextBox
    Friend WithEvents setup_remote As System.Windows.Forms.TextBox
    Friend WithEvents help_remote As System.Windows.Forms.TextBox
    Friend WithEvents keyc_remote As System.Windows.Forms.TextBox
    Friend WithEvents keyb_remote As System.Windows.Forms.TextBox
    Friend WithEvents keya_lab As System.Windows.Forms.Label
    Friend WithEvents movie_lab As System.Windows.Forms.Label
    Friend WithEvents keya_remote As System.Windows.Forms.TextBox
    Friend WithEvents movie_remote As System.Windows.Forms.TextBox
    Friend WithEvents music_remote As System.Windows.Forms.TextBox
    Friend WithEvents photo_remote As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents home_remote As System.Windows.Forms.TextBox
    Friend WithEvents home_test As System.Windows.Forms.Button
    Friend WithEvents music_lab As System.Windows.Forms.Label
    Friend WithEvents photo_lab As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents home_lab As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents back_test As System.Windows.Forms.Button
    Friend WithEvents back_lab As System.Windows.Forms.Label
    Friend WithEvents back_remote As System.Windows.Forms.TextBox

End Class
