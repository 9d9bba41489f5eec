<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.button_SelectFiles = New System.Windows.Forms.Button()
        Me.button_ClearGrid = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column_Filename = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_KillFiles = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.folderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.label_letter = New System.Windows.Forms.Label()
        Me.radioButton_ASCII = New System.Windows.Forms.RadioButton()
        Me.numericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.radioButton_RandomData = New System.Windows.Forms.RadioButton()
        Me.radioButton_Blanks = New System.Windows.Forms.RadioButton()
        Me.label4 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.label_NumOfFilesTitle = New System.Windows.Forms.ToolStripStatusLabel()
        Me.label_NumOfFiles = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.numericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SelectFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemoveFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectFilesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.numericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.numericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.button_SelectFiles)
        Me.GroupBox1.Controls.Add(Me.button_ClearGrid)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 85)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(257, 108)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select File(s) to Remove Permanently:"
        '
        'button_SelectFiles
        '
        Me.button_SelectFiles.Location = New System.Drawing.Point(65, 23)
        Me.button_SelectFiles.Name = "button_SelectFiles"
        Me.button_SelectFiles.Size = New System.Drawing.Size(135, 35)
        Me.button_SelectFiles.TabIndex = 8
        Me.button_SelectFiles.Text = "Select File(s)"
        Me.button_SelectFiles.UseVisualStyleBackColor = True
        '
        'button_ClearGrid
        '
        Me.button_ClearGrid.Location = New System.Drawing.Point(65, 63)
        Me.button_ClearGrid.Name = "button_ClearGrid"
        Me.button_ClearGrid.Size = New System.Drawing.Size(135, 36)
        Me.button_ClearGrid.TabIndex = 11
        Me.button_ClearGrid.Text = "Clear Grid"
        Me.button_ClearGrid.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 199)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(608, 279)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "File(s) Selected to Remove:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowDrop = True
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_Filename})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.DataGridView1.Location = New System.Drawing.Point(3, 19)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DataGridView1.Size = New System.Drawing.Size(602, 257)
        Me.DataGridView1.TabIndex = 10
        '
        'Column_Filename
        '
        Me.Column_Filename.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column_Filename.FillWeight = 500.0!
        Me.Column_Filename.HeaderText = "File(s) to be deleted!"
        Me.Column_Filename.MinimumWidth = 500
        Me.Column_Filename.Name = "Column_Filename"
        Me.Column_Filename.ReadOnly = True
        Me.Column_Filename.ToolTipText = "These file(s) will be deleted permanantly."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Button_KillFiles)
        Me.GroupBox3.Location = New System.Drawing.Point(21, 484)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(605, 67)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Step 3:"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(6, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(459, 39)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "After Selecting File(s) Click Remove File(s) to Delete Selected File(s) Permanent" &
    "ly." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button_KillFiles
        '
        Me.Button_KillFiles.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_KillFiles.Location = New System.Drawing.Point(471, 21)
        Me.Button_KillFiles.Name = "Button_KillFiles"
        Me.Button_KillFiles.Size = New System.Drawing.Size(127, 37)
        Me.Button_KillFiles.TabIndex = 9
        Me.Button_KillFiles.Text = "Remove File(s)"
        Me.Button_KillFiles.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(639, 24)
        Me.MenuStrip1.TabIndex = 9
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectFilesToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(183, 6)
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WebsiteToolStripMenuItem, Me.ToolStripSeparator1, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.WebsiteToolStripMenuItem.Text = "&Website"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'folderBrowserDialog1
        '
        Me.folderBrowserDialog1.Description = "Choose the temporary directory"
        Me.folderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.folderBrowserDialog1.SelectedPath = "%temp%"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Multiselect = True
        Me.OpenFileDialog1.Title = "Select File(s) to Remove:"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(539, 558)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(87, 32)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.label_letter)
        Me.GroupBox5.Controls.Add(Me.radioButton_ASCII)
        Me.GroupBox5.Controls.Add(Me.numericUpDown2)
        Me.GroupBox5.Controls.Add(Me.radioButton_RandomData)
        Me.GroupBox5.Controls.Add(Me.radioButton_Blanks)
        Me.GroupBox5.Location = New System.Drawing.Point(275, 85)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(141, 108)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Expert Options"
        '
        'label_letter
        '
        Me.label_letter.AutoSize = True
        Me.label_letter.ForeColor = System.Drawing.Color.Blue
        Me.label_letter.Location = New System.Drawing.Point(120, 50)
        Me.label_letter.Name = "label_letter"
        Me.label_letter.Size = New System.Drawing.Size(16, 18)
        Me.label_letter.TabIndex = 9
        Me.label_letter.Text = "A"
        '
        'radioButton_ASCII
        '
        Me.radioButton_ASCII.AutoSize = True
        Me.radioButton_ASCII.Checked = True
        Me.radioButton_ASCII.Location = New System.Drawing.Point(6, 48)
        Me.radioButton_ASCII.Name = "radioButton_ASCII"
        Me.radioButton_ASCII.Size = New System.Drawing.Size(57, 22)
        Me.radioButton_ASCII.TabIndex = 8
        Me.radioButton_ASCII.TabStop = True
        Me.radioButton_ASCII.Text = "ASCII"
        Me.radioButton_ASCII.UseVisualStyleBackColor = True
        '
        'numericUpDown2
        '
        Me.numericUpDown2.AccessibleDescription = ""
        Me.numericUpDown2.Location = New System.Drawing.Point(69, 47)
        Me.numericUpDown2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numericUpDown2.Name = "numericUpDown2"
        Me.numericUpDown2.Size = New System.Drawing.Size(45, 23)
        Me.numericUpDown2.TabIndex = 7
        Me.numericUpDown2.Tag = ""
        Me.numericUpDown2.Value = New Decimal(New Integer() {65, 0, 0, 0})
        '
        'radioButton_RandomData
        '
        Me.radioButton_RandomData.AutoSize = True
        Me.radioButton_RandomData.Location = New System.Drawing.Point(6, 19)
        Me.radioButton_RandomData.Name = "radioButton_RandomData"
        Me.radioButton_RandomData.Size = New System.Drawing.Size(104, 22)
        Me.radioButton_RandomData.TabIndex = 0
        Me.radioButton_RandomData.Text = "Random Data"
        Me.radioButton_RandomData.UseVisualStyleBackColor = True
        '
        'radioButton_Blanks
        '
        Me.radioButton_Blanks.AutoSize = True
        Me.radioButton_Blanks.Location = New System.Drawing.Point(6, 76)
        Me.radioButton_Blanks.Name = "radioButton_Blanks"
        Me.radioButton_Blanks.Size = New System.Drawing.Size(63, 22)
        Me.radioButton_Blanks.TabIndex = 1
        Me.radioButton_Blanks.Text = "Blanks"
        Me.radioButton_Blanks.UseVisualStyleBackColor = True
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label4.Location = New System.Drawing.Point(119, 565)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(324, 18)
        Me.label4.TabIndex = 12
        Me.label4.Text = "Copyright © 2007-2011 GALDADEX. All Rights Resreved."
        Me.label4.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.label_NumOfFilesTitle, Me.label_NumOfFiles, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 594)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(639, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 13
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'label_NumOfFilesTitle
        '
        Me.label_NumOfFilesTitle.Name = "label_NumOfFilesTitle"
        Me.label_NumOfFilesTitle.Size = New System.Drawing.Size(126, 17)
        Me.label_NumOfFilesTitle.Text = "Number of selected files:"
        '
        'label_NumOfFiles
        '
        Me.label_NumOfFiles.Name = "label_NumOfFiles"
        Me.label_NumOfFiles.Size = New System.Drawing.Size(13, 17)
        Me.label_NumOfFiles.Text = "0"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(485, 17)
        Me.ToolStripStatusLabel1.Spring = True
        Me.ToolStripStatusLabel1.Text = "Copyright © 2007-2011 GALDADEX. All Rights Resreved."
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolStripStatusLabel1.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(89, 78)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(66, 18)
        Me.label2.TabIndex = 16
        Me.label2.Text = "(1 to 100)"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(6, 78)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(90, 18)
        Me.label1.TabIndex = 15
        Me.label1.Text = "Delete Times:"
        '
        'numericUpDown1
        '
        Me.numericUpDown1.AccessibleDescription = ""
        Me.numericUpDown1.Location = New System.Drawing.Point(155, 76)
        Me.numericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numericUpDown1.Name = "numericUpDown1"
        Me.numericUpDown1.Size = New System.Drawing.Size(42, 23)
        Me.numericUpDown1.TabIndex = 14
        Me.numericUpDown1.Tag = ""
        Me.numericUpDown1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.label2)
        Me.GroupBox4.Controls.Add(Me.label1)
        Me.GroupBox4.Controls.Add(Me.numericUpDown1)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Location = New System.Drawing.Point(422, 85)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(204, 108)
        Me.GroupBox4.TabIndex = 17
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Delete Time(s)"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(6, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(195, 55)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "This removes the files from the harddrive n times. n = Delete Times."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(394, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(134, 18)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Powered by: GALDADEX"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.banner
        Me.PictureBox1.Location = New System.Drawing.Point(135, 24)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(396, 54)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'SelectFilesToolStripMenuItem
        '
        Me.SelectFilesToolStripMenuItem.Image = My.Resources.Resources.File_Application
        Me.SelectFilesToolStripMenuItem.Name = "SelectFilesToolStripMenuItem"
        Me.SelectFilesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.SelectFilesToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.SelectFilesToolStripMenuItem.Text = "&Select File(s)"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.round_red_close_button_5095
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectFilesToolStripMenuItem1, Me.ToolStripSeparator4, Me.RemoveFilesToolStripMenuItem, Me.ToolStripSeparator3, Me.ClearToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(199, 104)
        '
        'RemoveFilesToolStripMenuItem
        '
        Me.RemoveFilesToolStripMenuItem.Name = "RemoveFilesToolStripMenuItem"
        Me.RemoveFilesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.RemoveFilesToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.RemoveFilesToolStripMenuItem.Text = "Remove File(s)"
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.ClearToolStripMenuItem.Text = "Clear Field(s)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(195, 6)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(195, 6)
        '
        'SelectFilesToolStripMenuItem1
        '
        Me.SelectFilesToolStripMenuItem1.Name = "SelectFilesToolStripMenuItem1"
        Me.SelectFilesToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.SelectFilesToolStripMenuItem1.Size = New System.Drawing.Size(198, 22)
        Me.SelectFilesToolStripMenuItem1.Text = "Select File(s)"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(639, 616)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Any File Remover 10.0"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.numericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.numericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents folderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Private WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Private WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Private WithEvents label_letter As System.Windows.Forms.Label
    Private WithEvents radioButton_ASCII As System.Windows.Forms.RadioButton
    Private WithEvents numericUpDown2 As System.Windows.Forms.NumericUpDown
    Private WithEvents radioButton_RandomData As System.Windows.Forms.RadioButton
    Private WithEvents radioButton_Blanks As System.Windows.Forms.RadioButton
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label_NumOfFilesTitle As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents label_NumOfFiles As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents button_SelectFiles As System.Windows.Forms.Button
    Private WithEvents Button_KillFiles As System.Windows.Forms.Button
    Private WithEvents button_ClearGrid As System.Windows.Forms.Button
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents numericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Column_Filename As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Private WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RemoveFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectFilesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
