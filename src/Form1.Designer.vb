<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.SelectAll = New System.Windows.Forms.Button
        Me.SelectNone = New System.Windows.Forms.Button
        Me.Suggestion = New System.Windows.Forms.Button
        Me.Donation = New System.Windows.Forms.Button
        Me.Shrink = New System.Windows.Forms.Button
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.CheckBox48 = New System.Windows.Forms.CheckBox
        Me.CheckBox49 = New System.Windows.Forms.CheckBox
        Me.CheckBox50 = New System.Windows.Forms.CheckBox
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.BBM = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox52 = New System.Windows.Forms.CheckBox
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.BBMaps = New System.Windows.Forms.CheckBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.Putitback = New System.Windows.Forms.Button
        Me.Loader = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Browse = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.ShrinkDir = New System.Windows.Forms.CheckBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.QLaunch148 = New System.Windows.Forms.CheckBox
        Me.QuickLaunch = New System.Windows.Forms.CheckBox
        Me.Lock = New System.Windows.Forms.CheckBox
        Me.MMS = New System.Windows.Forms.CheckBox
        Me.FAQ = New System.Windows.Forms.Button
        Me.ShrinkDirWorker1 = New System.ComponentModel.BackgroundWorker
        Me.BrowseDirWorker1 = New System.ComponentModel.BackgroundWorker
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBox2
        '
        Me.CheckBox2.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(80, 189)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "UK English"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(5, 162)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "French"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(80, 105)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox4.TabIndex = 4
        Me.CheckBox4.Text = "Portuguese"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox9.Location = New System.Drawing.Point(5, 142)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox9.TabIndex = 5
        Me.CheckBox9.Text = "Dutch"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox10.Location = New System.Drawing.Point(80, 147)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox10.TabIndex = 3
        Me.CheckBox10.Text = "Spanish"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.Location = New System.Drawing.Point(80, 42)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox11.TabIndex = 7
        Me.CheckBox11.Text = "Italian"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox15.Location = New System.Drawing.Point(27, 151)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox15.TabIndex = 23
        Me.CheckBox15.Text = "WordToGo"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox17.Location = New System.Drawing.Point(27, 129)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(101, 17)
        Me.CheckBox17.TabIndex = 22
        Me.CheckBox17.Text = "SlideshowToGo"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox18.Location = New System.Drawing.Point(27, 107)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox18.TabIndex = 21
        Me.CheckBox18.Text = "SheetToGo"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'SelectAll
        '
        Me.SelectAll.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.SelectAll.Location = New System.Drawing.Point(731, 42)
        Me.SelectAll.Name = "SelectAll"
        Me.SelectAll.Size = New System.Drawing.Size(75, 23)
        Me.SelectAll.TabIndex = 31
        Me.SelectAll.Text = "Select All"
        Me.SelectAll.UseVisualStyleBackColor = True
        '
        'SelectNone
        '
        Me.SelectNone.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.SelectNone.Location = New System.Drawing.Point(812, 42)
        Me.SelectNone.Name = "SelectNone"
        Me.SelectNone.Size = New System.Drawing.Size(75, 23)
        Me.SelectNone.TabIndex = 32
        Me.SelectNone.Text = "Select None"
        Me.SelectNone.UseVisualStyleBackColor = True
        '
        'Suggestion
        '
        Me.Suggestion.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Suggestion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Suggestion.Location = New System.Drawing.Point(498, 341)
        Me.Suggestion.Name = "Suggestion"
        Me.Suggestion.Size = New System.Drawing.Size(118, 37)
        Me.Suggestion.TabIndex = 42
        Me.Suggestion.Text = "Suggestion?"
        Me.Suggestion.UseVisualStyleBackColor = True
        '
        'Donation
        '
        Me.Donation.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Donation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Donation.Location = New System.Drawing.Point(618, 341)
        Me.Donation.Name = "Donation"
        Me.Donation.Size = New System.Drawing.Size(118, 37)
        Me.Donation.TabIndex = 43
        Me.Donation.Text = "Donate!"
        Me.Donation.UseVisualStyleBackColor = True
        '
        'Shrink
        '
        Me.Shrink.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Shrink.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shrink.Location = New System.Drawing.Point(186, 283)
        Me.Shrink.Name = "Shrink"
        Me.Shrink.Size = New System.Drawing.Size(306, 54)
        Me.Shrink.TabIndex = 44
        Me.Shrink.Text = "Shrink My OS!"
        Me.Shrink.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(9, 42)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(624, 16)
        Me.TextBox3.TabIndex = 46
        Me.TextBox3.Text = "Please select any and/or all options you would like to remove from your current O" & _
            "S install:"
        '
        'TextBox4
        '
        Me.TextBox4.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(742, 355)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(162, 17)
        Me.TextBox4.TabIndex = 47
        Me.TextBox4.Text = "Current Version: 2.9"
        '
        'TextBox5
        '
        Me.TextBox5.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(183, 363)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(314, 13)
        Me.TextBox5.TabIndex = 48
        Me.TextBox5.Text = "Created by teltetro @ BBOS/Crackberry/BerryAddicted"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox51)
        Me.GroupBox1.Controls.Add(Me.CheckBox47)
        Me.GroupBox1.Controls.Add(Me.CheckBox48)
        Me.GroupBox1.Controls.Add(Me.CheckBox49)
        Me.GroupBox1.Controls.Add(Me.CheckBox50)
        Me.GroupBox1.Controls.Add(Me.CheckBox45)
        Me.GroupBox1.Controls.Add(Me.CheckBox46)
        Me.GroupBox1.Controls.Add(Me.CheckBox44)
        Me.GroupBox1.Controls.Add(Me.CheckBox43)
        Me.GroupBox1.Controls.Add(Me.CheckBox42)
        Me.GroupBox1.Controls.Add(Me.CheckBox41)
        Me.GroupBox1.Controls.Add(Me.CheckBox39)
        Me.GroupBox1.Controls.Add(Me.CheckBox37)
        Me.GroupBox1.Controls.Add(Me.CheckBox11)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox10)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(9, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(171, 266)
        Me.GroupBox1.TabIndex = 51
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Languages:"
        '
        'CheckBox51
        '
        Me.CheckBox51.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox51.Location = New System.Drawing.Point(5, 102)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox51.TabIndex = 20
        Me.CheckBox51.Text = "Chinese"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox47.Location = New System.Drawing.Point(80, 84)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox47.TabIndex = 19
        Me.CheckBox47.Text = "Korean"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox48.Location = New System.Drawing.Point(5, 242)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox48.TabIndex = 18
        Me.CheckBox48.Text = "Hungarian"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox49.Location = New System.Drawing.Point(5, 202)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox49.TabIndex = 17
        Me.CheckBox49.Text = "Greek"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox50.Location = New System.Drawing.Point(5, 182)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox50.TabIndex = 16
        Me.CheckBox50.Text = "German"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox45.Location = New System.Drawing.Point(5, 122)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox45.TabIndex = 15
        Me.CheckBox45.Text = "Czech"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox46.Location = New System.Drawing.Point(5, 82)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox46.TabIndex = 14
        Me.CheckBox46.Text = "Catalan"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox44.Location = New System.Drawing.Point(80, 168)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(61, 17)
        Me.CheckBox44.TabIndex = 13
        Me.CheckBox44.Text = "Turkish"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox43.Location = New System.Drawing.Point(5, 42)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox43.TabIndex = 12
        Me.CheckBox43.Text = "Afrikaans"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox42.Location = New System.Drawing.Point(5, 62)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox42.TabIndex = 11
        Me.CheckBox42.Text = "Arabic"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox41.Location = New System.Drawing.Point(5, 222)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox41.TabIndex = 10
        Me.CheckBox41.Text = "Hebrew"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox39.Location = New System.Drawing.Point(80, 126)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox39.TabIndex = 9
        Me.CheckBox39.Text = "Russian"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox37.Location = New System.Drawing.Point(80, 63)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(72, 17)
        Me.CheckBox37.TabIndex = 8
        Me.CheckBox37.Text = "Japanese"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = My.MySettings.Default.RemoveAll
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "RemoveAll", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(5, 17)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Remove all"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BBM)
        Me.GroupBox2.Controls.Add(Me.CheckBox12)
        Me.GroupBox2.Controls.Add(Me.CheckBox14)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.CheckBox13)
        Me.GroupBox2.Controls.Add(Me.CheckBox6)
        Me.GroupBox2.Controls.Add(Me.CheckBox7)
        Me.GroupBox2.Controls.Add(Me.CheckBox8)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(181, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(130, 179)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "IM/Social Apps:"
        '
        'BBM
        '
        Me.BBM.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.BBM.AutoSize = True
        Me.BBM.Checked = My.MySettings.Default.BBM
        Me.BBM.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BBM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BBM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBM.Location = New System.Drawing.Point(5, 39)
        Me.BBM.Name = "BBM"
        Me.BBM.Size = New System.Drawing.Size(95, 17)
        Me.BBM.TabIndex = 15
        Me.BBM.Text = "BB Messenger"
        Me.BBM.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Checked = My.MySettings.Default.Yahoo
        Me.CheckBox12.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Yahoo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox12.Location = New System.Drawing.Point(5, 159)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(115, 17)
        Me.CheckBox12.TabIndex = 12
        Me.CheckBox12.Text = "Yahoo! Messenger"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = My.MySettings.Default.Flickr
        Me.CheckBox14.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Flickr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox14.Location = New System.Drawing.Point(5, 79)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(51, 17)
        Me.CheckBox14.TabIndex = 14
        Me.CheckBox14.Text = "Flickr"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = My.MySettings.Default.Google
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Google", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(5, 99)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox5.TabIndex = 9
        Me.CheckBox5.Text = "Google Talk"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Checked = My.MySettings.Default.Facebook
        Me.CheckBox13.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Facebook", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox13.Location = New System.Drawing.Point(5, 59)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(74, 17)
        Me.CheckBox13.TabIndex = 13
        Me.CheckBox13.Text = "Facebook"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = My.MySettings.Default.MSN
        Me.CheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MSN", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(5, 139)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(105, 17)
        Me.CheckBox6.TabIndex = 11
        Me.CheckBox6.Text = "MSN Messenger"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = My.MySettings.Default.ICQ
        Me.CheckBox7.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ICQ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(5, 119)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox7.TabIndex = 10
        Me.CheckBox7.Text = "ICQ"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = My.MySettings.Default.AIM
        Me.CheckBox8.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AIM", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(5, 19)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox8.TabIndex = 8
        Me.CheckBox8.Text = "AIM"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox52)
        Me.GroupBox3.Controls.Add(Me.CheckBox40)
        Me.GroupBox3.Controls.Add(Me.BBMaps)
        Me.GroupBox3.Controls.Add(Me.CheckBox36)
        Me.GroupBox3.Controls.Add(Me.CheckBox38)
        Me.GroupBox3.Controls.Add(Me.CheckBox34)
        Me.GroupBox3.Controls.Add(Me.CheckBox30)
        Me.GroupBox3.Controls.Add(Me.CheckBox31)
        Me.GroupBox3.Controls.Add(Me.CheckBox33)
        Me.GroupBox3.Controls.Add(Me.CheckBox35)
        Me.GroupBox3.Controls.Add(Me.CheckBox32)
        Me.GroupBox3.Controls.Add(Me.CheckBox22)
        Me.GroupBox3.Controls.Add(Me.CheckBox23)
        Me.GroupBox3.Controls.Add(Me.CheckBox26)
        Me.GroupBox3.Controls.Add(Me.CheckBox28)
        Me.GroupBox3.Controls.Add(Me.CheckBox29)
        Me.GroupBox3.Controls.Add(Me.CheckBox27)
        Me.GroupBox3.Controls.Add(Me.CheckBox25)
        Me.GroupBox3.Controls.Add(Me.CheckBox24)
        Me.GroupBox3.Controls.Add(Me.CheckBox21)
        Me.GroupBox3.Controls.Add(Me.CheckBox20)
        Me.GroupBox3.Controls.Add(Me.CheckBox15)
        Me.GroupBox3.Controls.Add(Me.CheckBox19)
        Me.GroupBox3.Controls.Add(Me.CheckBox16)
        Me.GroupBox3.Controls.Add(Me.CheckBox18)
        Me.GroupBox3.Controls.Add(Me.CheckBox17)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(313, 64)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(445, 219)
        Me.GroupBox3.TabIndex = 53
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Other features:"
        '
        'CheckBox52
        '
        Me.CheckBox52.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Checked = My.MySettings.Default.Smime
        Me.CheckBox52.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Smime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox52.Location = New System.Drawing.Point(288, 42)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(106, 17)
        Me.CheckBox52.TabIndex = 62
        Me.CheckBox52.Text = "S/MIME Support"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Checked = My.MySettings.Default.Attach
        Me.CheckBox40.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Attach", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox40.Location = New System.Drawing.Point(6, 195)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(119, 17)
        Me.CheckBox40.TabIndex = 61
        Me.CheckBox40.Text = "Attachment Service"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'BBMaps
        '
        Me.BBMaps.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.BBMaps.AutoSize = True
        Me.BBMaps.Checked = My.MySettings.Default.BBMaps
        Me.BBMaps.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BBMaps", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BBMaps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BBMaps.Location = New System.Drawing.Point(137, 19)
        Me.BBMaps.Name = "BBMaps"
        Me.BBMaps.Size = New System.Drawing.Size(69, 17)
        Me.BBMaps.TabIndex = 60
        Me.BBMaps.Text = "BB Maps"
        Me.BBMaps.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Checked = My.MySettings.Default.Ringtones
        Me.CheckBox36.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Ringtones", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox36.Location = New System.Drawing.Point(137, 85)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(111, 17)
        Me.CheckBox36.TabIndex = 59
        Me.CheckBox36.Text = "Default Ringtones"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Checked = My.MySettings.Default.VCast
        Me.CheckBox38.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VCast", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox38.Location = New System.Drawing.Point(288, 180)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox38.TabIndex = 57
        Me.CheckBox38.Text = "VCAST Rhapsody"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Checked = My.MySettings.Default.ELV
        Me.CheckBox34.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ELV", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox34.Location = New System.Drawing.Point(137, 107)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox34.TabIndex = 56
        Me.CheckBox34.Text = "Event Log Viewer"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Checked = My.MySettings.Default.Sim
        Me.CheckBox30.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Sim", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox30.Location = New System.Drawing.Point(288, 19)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox30.TabIndex = 56
        Me.CheckBox30.Text = "SIM Card Capabilities"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Checked = My.MySettings.Default.VZNavigator
        Me.CheckBox31.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VZNavigator", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox31.Location = New System.Drawing.Point(288, 157)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox31.TabIndex = 38
        Me.CheckBox31.Text = "VZNavigator"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Checked = My.MySettings.Default.VNR
        Me.CheckBox33.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VNR", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox33.Location = New System.Drawing.Point(288, 134)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(131, 17)
        Me.CheckBox33.TabIndex = 36
        Me.CheckBox33.Text = "Voice Notes Recorder"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Checked = My.MySettings.Default.VAD
        Me.CheckBox35.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "VAD", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox35.Location = New System.Drawing.Point(288, 111)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(136, 17)
        Me.CheckBox35.TabIndex = 35
        Me.CheckBox35.Text = "Voice Activated Dialing"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Checked = My.MySettings.Default.Vodafone
        Me.CheckBox32.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Vodafone", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox32.Location = New System.Drawing.Point(288, 88)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox32.TabIndex = 34
        Me.CheckBox32.Text = "Vodafone Music App"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Checked = My.MySettings.Default.TTY
        Me.CheckBox22.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TTY", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox22.Location = New System.Drawing.Point(288, 65)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(136, 17)
        Me.CheckBox22.TabIndex = 40
        Me.CheckBox22.Text = "TTY (Hearing-Impaired)"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Checked = My.MySettings.Default.Setup
        Me.CheckBox23.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Setup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox23.Location = New System.Drawing.Point(137, 195)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox23.TabIndex = 29
        Me.CheckBox23.Text = "Setup Wizard"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Checked = My.MySettings.Default.Help
        Me.CheckBox26.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Help", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox26.Location = New System.Drawing.Point(137, 129)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(72, 17)
        Me.CheckBox26.TabIndex = 26
        Me.CheckBox26.Text = "Help Files"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Checked = My.MySettings.Default.DefaultFont
        Me.CheckBox28.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DefaultFont", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox28.Location = New System.Drawing.Point(137, 63)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(84, 17)
        Me.CheckBox28.TabIndex = 25
        Me.CheckBox28.Text = "Default Font"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Checked = My.MySettings.Default.AppCtr
        Me.CheckBox29.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AppCtr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox29.Location = New System.Drawing.Point(6, 173)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(115, 17)
        Me.CheckBox29.TabIndex = 33
        Me.CheckBox29.Text = "Application  Center"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Checked = My.MySettings.Default.OTA
        Me.CheckBox27.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OTA", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox27.Location = New System.Drawing.Point(137, 151)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(92, 17)
        Me.CheckBox27.TabIndex = 27
        Me.CheckBox27.Text = "OTA Upgrade"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Checked = My.MySettings.Default.BGs
        Me.CheckBox25.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BGs", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox25.Location = New System.Drawing.Point(137, 41)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox25.TabIndex = 24
        Me.CheckBox25.Text = "Default Backgrounds"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Checked = My.MySettings.Default.Pass
        Me.CheckBox24.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Pass", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox24.Location = New System.Drawing.Point(137, 173)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(147, 17)
        Me.CheckBox24.TabIndex = 28
        Me.CheckBox24.Text = "Password Keeper/Wizard"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Checked = My.MySettings.Default.Games
        Me.CheckBox21.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Games", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox21.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox21.TabIndex = 17
        Me.CheckBox21.Text = "Games"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Checked = My.MySettings.Default.BBreaker
        Me.CheckBox20.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "BBreaker", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox20.Location = New System.Drawing.Point(27, 41)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox20.TabIndex = 18
        Me.CheckBox20.Text = "Brickbreaker"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Checked = My.MySettings.Default.WMole
        Me.CheckBox19.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "WMole", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox19.Location = New System.Drawing.Point(27, 63)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox19.TabIndex = 19
        Me.CheckBox19.Text = "Word Mole"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Checked = My.MySettings.Default.Docs2Go
        Me.CheckBox16.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Docs2Go", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox16.Location = New System.Drawing.Point(6, 85)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox16.TabIndex = 20
        Me.CheckBox16.Text = "DocsToGo"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Putitback
        '
        Me.Putitback.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Putitback.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Putitback.Location = New System.Drawing.Point(9, 336)
        Me.Putitback.Name = "Putitback"
        Me.Putitback.Size = New System.Drawing.Size(171, 40)
        Me.Putitback.TabIndex = 79
        Me.Putitback.Text = "Put It Back!"
        Me.Putitback.UseVisualStyleBackColor = True
        '
        'Loader
        '
        Me.Loader.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Loader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loader.Location = New System.Drawing.Point(498, 283)
        Me.Loader.Name = "Loader"
        Me.Loader.Size = New System.Drawing.Size(260, 54)
        Me.Loader.TabIndex = 55
        Me.Loader.Text = "Launch Loader.exe"
        Me.Loader.UseVisualStyleBackColor = True
        '
        'Browse
        '
        Me.Browse.Location = New System.Drawing.Point(217, 4)
        Me.Browse.Name = "Browse"
        Me.Browse.Size = New System.Drawing.Size(69, 23)
        Me.Browse.TabIndex = 75
        Me.Browse.Text = "Browse"
        Me.Browse.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(292, 5)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(596, 20)
        Me.TextBox1.TabIndex = 74
        '
        'TextBox2
        '
        Me.TextBox2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(9, 7)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(207, 16)
        Me.TextBox2.TabIndex = 77
        Me.TextBox2.Text = "Select your OS Install Folder:"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(186, 341)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(306, 18)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 78
        '
        'ShrinkDir
        '
        Me.ShrinkDir.AutoSize = True
        Me.ShrinkDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShrinkDir.Location = New System.Drawing.Point(293, 26)
        Me.ShrinkDir.Name = "ShrinkDir"
        Me.ShrinkDir.Size = New System.Drawing.Size(478, 17)
        Me.ShrinkDir.TabIndex = 79
        Me.ShrinkDir.Text = "Shrink-A-OS is in my Current OS folder (not Java or CDMA) [No need to Browse]"
        Me.ShrinkDir.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 383)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(899, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 83
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(200, 17)
        Me.ToolStripStatusLabel1.Text = "Welcome to Shrink-A-OS by teltetro"
        Me.ToolStripStatusLabel1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.QLaunch148)
        Me.GroupBox4.Controls.Add(Me.QuickLaunch)
        Me.GroupBox4.Controls.Add(Me.Lock)
        Me.GroupBox4.Controls.Add(Me.MMS)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(760, 64)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(127, 116)
        Me.GroupBox4.TabIndex = 53
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Fixes:"
        '
        'QLaunch148
        '
        Me.QLaunch148.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.QLaunch148.AutoSize = True
        Me.QLaunch148.Checked = My.MySettings.Default.QLaunch148
        Me.QLaunch148.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "QLaunch148", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.QLaunch148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QLaunch148.Location = New System.Drawing.Point(6, 88)
        Me.QLaunch148.Name = "QLaunch148"
        Me.QLaunch148.Size = New System.Drawing.Size(117, 17)
        Me.QLaunch148.TabIndex = 63
        Me.QLaunch148.Text = ".148 Quick Launch"
        Me.QLaunch148.UseVisualStyleBackColor = True
        '
        'QuickLaunch
        '
        Me.QuickLaunch.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.QuickLaunch.AutoSize = True
        Me.QuickLaunch.Checked = My.MySettings.Default.QLaunch
        Me.QuickLaunch.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "QLaunch", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.QuickLaunch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuickLaunch.Location = New System.Drawing.Point(6, 65)
        Me.QuickLaunch.Name = "QuickLaunch"
        Me.QuickLaunch.Size = New System.Drawing.Size(117, 17)
        Me.QuickLaunch.TabIndex = 62
        Me.QuickLaunch.Text = ".141 Quick Launch"
        Me.QuickLaunch.UseVisualStyleBackColor = True
        '
        'Lock
        '
        Me.Lock.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.Lock.AutoSize = True
        Me.Lock.Checked = My.MySettings.Default.Lock
        Me.Lock.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Lock", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Lock.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lock.Location = New System.Drawing.Point(6, 19)
        Me.Lock.Name = "Lock"
        Me.Lock.Size = New System.Drawing.Size(50, 17)
        Me.Lock.TabIndex = 60
        Me.Lock.Text = "Lock"
        Me.Lock.UseVisualStyleBackColor = True
        '
        'MMS
        '
        Me.MMS.AccessibleRole = System.Windows.Forms.AccessibleRole.CheckButton
        Me.MMS.AutoSize = True
        Me.MMS.Checked = My.MySettings.Default.MMS
        Me.MMS.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "MMS", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MMS.Location = New System.Drawing.Point(6, 42)
        Me.MMS.Name = "MMS"
        Me.MMS.Size = New System.Drawing.Size(51, 17)
        Me.MMS.TabIndex = 61
        Me.MMS.Text = "MMS"
        Me.MMS.UseVisualStyleBackColor = True
        '
        'FAQ
        '
        Me.FAQ.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.FAQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FAQ.Location = New System.Drawing.Point(186, 249)
        Me.FAQ.Name = "FAQ"
        Me.FAQ.Size = New System.Drawing.Size(121, 29)
        Me.FAQ.TabIndex = 84
        Me.FAQ.Text = "F.A.Q./Help"
        Me.FAQ.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(899, 405)
        Me.Controls.Add(Me.FAQ)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Putitback)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ShrinkDir)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Browse)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Loader)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Shrink)
        Me.Controls.Add(Me.Donation)
        Me.Controls.Add(Me.Suggestion)
        Me.Controls.Add(Me.SelectNone)
        Me.Controls.Add(Me.SelectAll)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Shrink-A-OS"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents SelectAll As System.Windows.Forms.Button
    Friend WithEvents SelectNone As System.Windows.Forms.Button
    Friend WithEvents Suggestion As System.Windows.Forms.Button
    Friend WithEvents Donation As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BBM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents BBMaps As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents Putitback As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents FAQ As System.Windows.Forms.Button
End Class
