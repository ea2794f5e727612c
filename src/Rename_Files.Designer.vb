<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rename_Files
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
        Me.Label_4_1 = New System.Windows.Forms.Label()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label_3_5 = New System.Windows.Forms.Label()
        Me.Label_2_5 = New System.Windows.Forms.Label()
        Me.Label_1_2 = New System.Windows.Forms.Label()
        Me.preview_btn = New System.Windows.Forms.Button()
        Me.Audio_chkbox = New System.Windows.Forms.CheckBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.path_lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.original_files_status_lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.rename_files_status_lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label_3_2 = New System.Windows.Forms.Label()
        Me.Label_2_1 = New System.Windows.Forms.Label()
        Me.Label_2_4 = New System.Windows.Forms.Label()
        Me.Label_1_1 = New System.Windows.Forms.Label()
        Me.all_types_chkbox = New System.Windows.Forms.CheckBox()
        Me.pictures_chkbox = New System.Windows.Forms.CheckBox()
        Me.subtitle_chkbox = New System.Windows.Forms.CheckBox()
        Me.videos_chkbox = New System.Windows.Forms.CheckBox()
        Me.load_files_btn = New System.Windows.Forms.Button()
        Me.cancel_btn = New System.Windows.Forms.Button()
        Me.preview_list = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_3_1 = New System.Windows.Forms.Label()
        Me.Label_3_4 = New System.Windows.Forms.Label()
        Me.Label_4_3 = New System.Windows.Forms.Label()
        Me.Label_4_2 = New System.Windows.Forms.Label()
        Me.Label_2_2 = New System.Windows.Forms.Label()
        Me.Label_3_3 = New System.Windows.Forms.Label()
        Me.Label_2_3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rename_files_btn = New System.Windows.Forms.Button()
        Me.out_btn = New System.Windows.Forms.Button()
        Me.in_btn = New System.Windows.Forms.Button()
        Me.preview_new_name_list = New System.Windows.Forms.ListBox()
        Me.original_list = New System.Windows.Forms.ListBox()
        Me.select_all_preview_chkbox = New System.Windows.Forms.CheckBox()
        Me.select_all_original_chkbox = New System.Windows.Forms.CheckBox()
        Me.select_folder_btn = New System.Windows.Forms.Button()
        Me.start_number_box = New System.Windows.Forms.TextBox()
        Me.num_of_char_box_4 = New System.Windows.Forms.TextBox()
        Me.num_of_char_box_2 = New System.Windows.Forms.TextBox()
        Me.add_text_box_3 = New System.Windows.Forms.TextBox()
        Me.this_text_box_2 = New System.Windows.Forms.TextBox()
        Me.replace_text_box_2 = New System.Windows.Forms.TextBox()
        Me.new_name_box_1 = New System.Windows.Forms.TextBox()
        Me.number_format_list_3 = New System.Windows.Forms.ComboBox()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.direction_list_3 = New System.Windows.Forms.ComboBox()
        Me.direction_list_4 = New System.Windows.Forms.ComboBox()
        Me.number_format_list_2 = New System.Windows.Forms.ComboBox()
        Me.number_format_list_1 = New System.Windows.Forms.ComboBox()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_4_1
        '
        Me.Label_4_1.AutoSize = True
        Me.Label_4_1.Enabled = False
        Me.Label_4_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_4_1.Location = New System.Drawing.Point(52, 153)
        Me.Label_4_1.Name = "Label_4_1"
        Me.Label_4_1.Size = New System.Drawing.Size(60, 16)
        Me.Label_4_1.TabIndex = 101
        Me.Label_4_1.Text = "Remove"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Enabled = False
        Me.RadioButton4.Location = New System.Drawing.Point(12, 153)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton4.TabIndex = 11
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "4."
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label_3_5
        '
        Me.Label_3_5.AutoSize = True
        Me.Label_3_5.Enabled = False
        Me.Label_3_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_3_5.Location = New System.Drawing.Point(280, 116)
        Me.Label_3_5.Name = "Label_3_5"
        Me.Label_3_5.Size = New System.Drawing.Size(42, 16)
        Me.Label_3_5.TabIndex = 97
        Me.Label_3_5.Text = "Digits"
        '
        'Label_2_5
        '
        Me.Label_2_5.AutoSize = True
        Me.Label_2_5.Enabled = False
        Me.Label_2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_2_5.Location = New System.Drawing.Point(527, 79)
        Me.Label_2_5.Name = "Label_2_5"
        Me.Label_2_5.Size = New System.Drawing.Size(42, 16)
        Me.Label_2_5.TabIndex = 98
        Me.Label_2_5.Text = "Digits"
        '
        'Label_1_2
        '
        Me.Label_1_2.AutoSize = True
        Me.Label_1_2.Enabled = False
        Me.Label_1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_1_2.Location = New System.Drawing.Point(527, 42)
        Me.Label_1_2.Name = "Label_1_2"
        Me.Label_1_2.Size = New System.Drawing.Size(42, 16)
        Me.Label_1_2.TabIndex = 99
        Me.Label_1_2.Text = "Digits"
        '
        'preview_btn
        '
        Me.preview_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.preview_btn.Location = New System.Drawing.Point(494, 445)
        Me.preview_btn.Name = "preview_btn"
        Me.preview_btn.Size = New System.Drawing.Size(75, 24)
        Me.preview_btn.TabIndex = 18
        Me.preview_btn.Text = "Preview"
        Me.preview_btn.UseVisualStyleBackColor = True
        '
        'Audio_chkbox
        '
        Me.Audio_chkbox.AutoSize = True
        Me.Audio_chkbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Audio_chkbox.Location = New System.Drawing.Point(356, 8)
        Me.Audio_chkbox.Name = "Audio_chkbox"
        Me.Audio_chkbox.Size = New System.Drawing.Size(62, 20)
        Me.Audio_chkbox.TabIndex = 5
        Me.Audio_chkbox.Text = "Audio"
        Me.Audio_chkbox.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.path_lbl, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.original_files_status_lbl, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6, Me.rename_files_status_lbl})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 499)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(571, 22)
        Me.StatusStrip1.TabIndex = 94
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(90, 17)
        Me.ToolStripStatusLabel1.Text = "Selected Folder:"
        '
        'path_lbl
        '
        Me.path_lbl.Name = "path_lbl"
        Me.path_lbl.Size = New System.Drawing.Size(36, 17)
        Me.path_lbl.Text = "None"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusLabel2.Text = " | "
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(79, 17)
        Me.ToolStripStatusLabel3.Text = "Original files: "
        '
        'original_files_status_lbl
        '
        Me.original_files_status_lbl.Name = "original_files_status_lbl"
        Me.original_files_status_lbl.Size = New System.Drawing.Size(13, 17)
        Me.original_files_status_lbl.Text = "  "
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusLabel5.Text = " | "
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(80, 17)
        Me.ToolStripStatusLabel6.Text = "Rename files: "
        '
        'rename_files_status_lbl
        '
        Me.rename_files_status_lbl.Name = "rename_files_status_lbl"
        Me.rename_files_status_lbl.Size = New System.Drawing.Size(13, 17)
        Me.rename_files_status_lbl.Text = "  "
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.Location = New System.Drawing.Point(12, 116)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton3.TabIndex = 10
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "3."
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Location = New System.Drawing.Point(12, 79)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton2.TabIndex = 9
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "2."
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Location = New System.Drawing.Point(12, 42)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(34, 17)
        Me.RadioButton1.TabIndex = 8
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1."
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label_3_2
        '
        Me.Label_3_2.AutoSize = True
        Me.Label_3_2.Enabled = False
        Me.Label_3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_3_2.Location = New System.Drawing.Point(197, 116)
        Me.Label_3_2.Name = "Label_3_2"
        Me.Label_3_2.Size = New System.Drawing.Size(16, 16)
        Me.Label_3_2.TabIndex = 88
        Me.Label_3_2.Text = "+"
        '
        'Label_2_1
        '
        Me.Label_2_1.AutoSize = True
        Me.Label_2_1.Enabled = False
        Me.Label_2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_2_1.Location = New System.Drawing.Point(158, 79)
        Me.Label_2_1.Name = "Label_2_1"
        Me.Label_2_1.Size = New System.Drawing.Size(16, 16)
        Me.Label_2_1.TabIndex = 87
        Me.Label_2_1.Text = "+"
        '
        'Label_2_4
        '
        Me.Label_2_4.AutoSize = True
        Me.Label_2_4.Enabled = False
        Me.Label_2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_2_4.Location = New System.Drawing.Point(446, 79)
        Me.Label_2_4.Name = "Label_2_4"
        Me.Label_2_4.Size = New System.Drawing.Size(16, 16)
        Me.Label_2_4.TabIndex = 90
        Me.Label_2_4.Text = "+"
        '
        'Label_1_1
        '
        Me.Label_1_1.AutoSize = True
        Me.Label_1_1.Enabled = False
        Me.Label_1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_1_1.Location = New System.Drawing.Point(446, 42)
        Me.Label_1_1.Name = "Label_1_1"
        Me.Label_1_1.Size = New System.Drawing.Size(16, 16)
        Me.Label_1_1.TabIndex = 89
        Me.Label_1_1.Text = "+"
        '
        'all_types_chkbox
        '
        Me.all_types_chkbox.AutoSize = True
        Me.all_types_chkbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.all_types_chkbox.Location = New System.Drawing.Point(422, 8)
        Me.all_types_chkbox.Name = "all_types_chkbox"
        Me.all_types_chkbox.Size = New System.Drawing.Size(42, 20)
        Me.all_types_chkbox.TabIndex = 6
        Me.all_types_chkbox.Text = "All"
        Me.all_types_chkbox.UseVisualStyleBackColor = True
        '
        'pictures_chkbox
        '
        Me.pictures_chkbox.AutoSize = True
        Me.pictures_chkbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pictures_chkbox.Location = New System.Drawing.Point(277, 8)
        Me.pictures_chkbox.Name = "pictures_chkbox"
        Me.pictures_chkbox.Size = New System.Drawing.Size(75, 20)
        Me.pictures_chkbox.TabIndex = 4
        Me.pictures_chkbox.Text = "Pictures"
        Me.pictures_chkbox.UseVisualStyleBackColor = True
        '
        'subtitle_chkbox
        '
        Me.subtitle_chkbox.AutoSize = True
        Me.subtitle_chkbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.subtitle_chkbox.Location = New System.Drawing.Point(195, 8)
        Me.subtitle_chkbox.Name = "subtitle_chkbox"
        Me.subtitle_chkbox.Size = New System.Drawing.Size(78, 20)
        Me.subtitle_chkbox.TabIndex = 3
        Me.subtitle_chkbox.Text = "Subtitles"
        Me.subtitle_chkbox.UseVisualStyleBackColor = True
        '
        'videos_chkbox
        '
        Me.videos_chkbox.AutoSize = True
        Me.videos_chkbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.videos_chkbox.Location = New System.Drawing.Point(121, 8)
        Me.videos_chkbox.Name = "videos_chkbox"
        Me.videos_chkbox.Size = New System.Drawing.Size(70, 20)
        Me.videos_chkbox.TabIndex = 2
        Me.videos_chkbox.Text = "Videos"
        Me.videos_chkbox.UseVisualStyleBackColor = True
        '
        'load_files_btn
        '
        Me.load_files_btn.Enabled = False
        Me.load_files_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.load_files_btn.Location = New System.Drawing.Point(476, 7)
        Me.load_files_btn.Name = "load_files_btn"
        Me.load_files_btn.Size = New System.Drawing.Size(93, 23)
        Me.load_files_btn.TabIndex = 7
        Me.load_files_btn.Text = "Load Files"
        Me.load_files_btn.UseVisualStyleBackColor = True
        '
        'cancel_btn
        '
        Me.cancel_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cancel_btn.Location = New System.Drawing.Point(314, 469)
        Me.cancel_btn.Name = "cancel_btn"
        Me.cancel_btn.Size = New System.Drawing.Size(71, 24)
        Me.cancel_btn.TabIndex = 20
        Me.cancel_btn.Text = "Cancel"
        Me.cancel_btn.UseVisualStyleBackColor = True
        '
        'preview_list
        '
        Me.preview_list.AutoSize = True
        Me.preview_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.preview_list.Location = New System.Drawing.Point(389, 219)
        Me.preview_list.Name = "preview_list"
        Me.preview_list.Size = New System.Drawing.Size(100, 16)
        Me.preview_list.TabIndex = 77
        Me.preview_list.Text = "Files to rename"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 190)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(158, 16)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Auto text starts at number:"
        '
        'Label_3_1
        '
        Me.Label_3_1.AutoSize = True
        Me.Label_3_1.Enabled = False
        Me.Label_3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_3_1.Location = New System.Drawing.Point(52, 116)
        Me.Label_3_1.Name = "Label_3_1"
        Me.Label_3_1.Size = New System.Drawing.Size(33, 16)
        Me.Label_3_1.TabIndex = 78
        Me.Label_3_1.Text = "Add"
        '
        'Label_3_4
        '
        Me.Label_3_4.AutoSize = True
        Me.Label_3_4.Enabled = False
        Me.Label_3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_3_4.Location = New System.Drawing.Point(446, 116)
        Me.Label_3_4.Name = "Label_3_4"
        Me.Label_3_4.Size = New System.Drawing.Size(91, 16)
        Me.Label_3_4.TabIndex = 80
        Me.Label_3_4.Text = "Of original text"
        '
        'Label_4_3
        '
        Me.Label_4_3.AutoSize = True
        Me.Label_4_3.Enabled = False
        Me.Label_4_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_4_3.Location = New System.Drawing.Point(292, 153)
        Me.Label_4_3.Name = "Label_4_3"
        Me.Label_4_3.Size = New System.Drawing.Size(242, 16)
        Me.Label_4_3.TabIndex = 79
        Me.Label_4_3.Text = "-  please be extra careful with this option"
        '
        'Label_4_2
        '
        Me.Label_4_2.AutoSize = True
        Me.Label_4_2.Enabled = False
        Me.Label_4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_4_2.Location = New System.Drawing.Point(148, 153)
        Me.Label_4_2.Name = "Label_4_2"
        Me.Label_4_2.Size = New System.Drawing.Size(72, 16)
        Me.Label_4_2.TabIndex = 72
        Me.Label_4_2.Text = "Chars from"
        '
        'Label_2_2
        '
        Me.Label_2_2.AutoSize = True
        Me.Label_2_2.Enabled = False
        Me.Label_2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_2_2.Location = New System.Drawing.Point(210, 79)
        Me.Label_2_2.Name = "Label_2_2"
        Me.Label_2_2.Size = New System.Drawing.Size(43, 16)
        Me.Label_2_2.TabIndex = 71
        Me.Label_2_2.Text = "Chars"
        '
        'Label_3_3
        '
        Me.Label_3_3.AutoSize = True
        Me.Label_3_3.Enabled = False
        Me.Label_3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_3_3.Location = New System.Drawing.Point(328, 116)
        Me.Label_3_3.Name = "Label_3_3"
        Me.Label_3_3.Size = New System.Drawing.Size(46, 16)
        Me.Label_3_3.TabIndex = 73
        Me.Label_3_3.Text = "To the"
        '
        'Label_2_3
        '
        Me.Label_2_3.AutoSize = True
        Me.Label_2_3.Enabled = False
        Me.Label_2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_2_3.Location = New System.Drawing.Point(278, 79)
        Me.Label_2_3.Name = "Label_2_3"
        Me.Label_2_3.Size = New System.Drawing.Size(25, 16)
        Me.Label_2_3.TabIndex = 75
        Me.Label_2_3.Text = "To"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(102, 219)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 16)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Original files"
        '
        'rename_files_btn
        '
        Me.rename_files_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rename_files_btn.Location = New System.Drawing.Point(196, 469)
        Me.rename_files_btn.Name = "rename_files_btn"
        Me.rename_files_btn.Size = New System.Drawing.Size(111, 24)
        Me.rename_files_btn.TabIndex = 19
        Me.rename_files_btn.Text = "Rename Files !"
        Me.rename_files_btn.UseVisualStyleBackColor = True
        '
        'out_btn
        '
        Me.out_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.out_btn.Location = New System.Drawing.Point(278, 355)
        Me.out_btn.Name = "out_btn"
        Me.out_btn.Size = New System.Drawing.Size(25, 23)
        Me.out_btn.TabIndex = 15
        Me.out_btn.Text = "<"
        Me.out_btn.UseVisualStyleBackColor = True
        '
        'in_btn
        '
        Me.in_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.in_btn.Location = New System.Drawing.Point(278, 315)
        Me.in_btn.Name = "in_btn"
        Me.in_btn.Size = New System.Drawing.Size(25, 23)
        Me.in_btn.TabIndex = 14
        Me.in_btn.Text = ">"
        Me.in_btn.UseVisualStyleBackColor = True
        '
        'preview_new_name_list
        '
        Me.preview_new_name_list.FormattingEnabled = True
        Me.preview_new_name_list.HorizontalScrollbar = True
        Me.preview_new_name_list.Location = New System.Drawing.Point(309, 240)
        Me.preview_new_name_list.Name = "preview_new_name_list"
        Me.preview_new_name_list.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.preview_new_name_list.Size = New System.Drawing.Size(260, 199)
        Me.preview_new_name_list.TabIndex = 16
        '
        'original_list
        '
        Me.original_list.FormattingEnabled = True
        Me.original_list.HorizontalScrollbar = True
        Me.original_list.Location = New System.Drawing.Point(12, 240)
        Me.original_list.Name = "original_list"
        Me.original_list.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.original_list.Size = New System.Drawing.Size(260, 199)
        Me.original_list.TabIndex = 12
        '
        'select_all_preview_chkbox
        '
        Me.select_all_preview_chkbox.AutoSize = True
        Me.select_all_preview_chkbox.Location = New System.Drawing.Point(311, 443)
        Me.select_all_preview_chkbox.Name = "select_all_preview_chkbox"
        Me.select_all_preview_chkbox.Size = New System.Drawing.Size(70, 17)
        Me.select_all_preview_chkbox.TabIndex = 17
        Me.select_all_preview_chkbox.Text = "Select All"
        Me.select_all_preview_chkbox.UseVisualStyleBackColor = True
        '
        'select_all_original_chkbox
        '
        Me.select_all_original_chkbox.AutoSize = True
        Me.select_all_original_chkbox.Location = New System.Drawing.Point(14, 443)
        Me.select_all_original_chkbox.Name = "select_all_original_chkbox"
        Me.select_all_original_chkbox.Size = New System.Drawing.Size(70, 17)
        Me.select_all_original_chkbox.TabIndex = 13
        Me.select_all_original_chkbox.Text = "Select All"
        Me.select_all_original_chkbox.UseVisualStyleBackColor = True
        '
        'select_folder_btn
        '
        Me.select_folder_btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.select_folder_btn.Location = New System.Drawing.Point(12, 6)
        Me.select_folder_btn.Name = "select_folder_btn"
        Me.select_folder_btn.Size = New System.Drawing.Size(103, 24)
        Me.select_folder_btn.TabIndex = 1
        Me.select_folder_btn.Text = "Select Folder"
        Me.select_folder_btn.UseVisualStyleBackColor = True
        '
        'start_number_box
        '
        Me.start_number_box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.start_number_box.ForeColor = System.Drawing.SystemColors.WindowText
        Me.start_number_box.Location = New System.Drawing.Point(173, 187)
        Me.start_number_box.Name = "start_number_box"
        Me.start_number_box.Size = New System.Drawing.Size(36, 22)
        Me.start_number_box.TabIndex = 58
        Me.start_number_box.Text = "1"
        Me.start_number_box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'num_of_char_box_4
        '
        Me.num_of_char_box_4.Enabled = False
        Me.num_of_char_box_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num_of_char_box_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.num_of_char_box_4.Location = New System.Drawing.Point(118, 150)
        Me.num_of_char_box_4.Name = "num_of_char_box_4"
        Me.num_of_char_box_4.Size = New System.Drawing.Size(24, 22)
        Me.num_of_char_box_4.TabIndex = 57
        Me.num_of_char_box_4.Text = "0"
        Me.num_of_char_box_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'num_of_char_box_2
        '
        Me.num_of_char_box_2.Enabled = False
        Me.num_of_char_box_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num_of_char_box_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.num_of_char_box_2.Location = New System.Drawing.Point(180, 76)
        Me.num_of_char_box_2.Name = "num_of_char_box_2"
        Me.num_of_char_box_2.Size = New System.Drawing.Size(24, 22)
        Me.num_of_char_box_2.TabIndex = 56
        Me.num_of_char_box_2.Text = "0"
        Me.num_of_char_box_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'add_text_box_3
        '
        Me.add_text_box_3.Enabled = False
        Me.add_text_box_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.add_text_box_3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.add_text_box_3.Location = New System.Drawing.Point(91, 113)
        Me.add_text_box_3.Name = "add_text_box_3"
        Me.add_text_box_3.Size = New System.Drawing.Size(100, 22)
        Me.add_text_box_3.TabIndex = 59
        Me.add_text_box_3.Text = "This text..."
        '
        'this_text_box_2
        '
        Me.this_text_box_2.Enabled = False
        Me.this_text_box_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.this_text_box_2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.this_text_box_2.Location = New System.Drawing.Point(340, 76)
        Me.this_text_box_2.Name = "this_text_box_2"
        Me.this_text_box_2.Size = New System.Drawing.Size(100, 22)
        Me.this_text_box_2.TabIndex = 62
        Me.this_text_box_2.Text = "This text..."
        '
        'replace_text_box_2
        '
        Me.replace_text_box_2.Enabled = False
        Me.replace_text_box_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.replace_text_box_2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.replace_text_box_2.Location = New System.Drawing.Point(52, 76)
        Me.replace_text_box_2.Name = "replace_text_box_2"
        Me.replace_text_box_2.Size = New System.Drawing.Size(100, 22)
        Me.replace_text_box_2.TabIndex = 61
        Me.replace_text_box_2.Text = "Replace text..."
        '
        'new_name_box_1
        '
        Me.new_name_box_1.Enabled = False
        Me.new_name_box_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.new_name_box_1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.new_name_box_1.Location = New System.Drawing.Point(52, 39)
        Me.new_name_box_1.Name = "new_name_box_1"
        Me.new_name_box_1.Size = New System.Drawing.Size(388, 22)
        Me.new_name_box_1.TabIndex = 60
        Me.new_name_box_1.Text = "Completely new name..."
        '
        'number_format_list_3
        '
        Me.number_format_list_3.BackColor = System.Drawing.SystemColors.Window
        Me.number_format_list_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.number_format_list_3.DropDownWidth = 50
        Me.number_format_list_3.Enabled = False
        Me.number_format_list_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.number_format_list_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_format_list_3.Items.AddRange(New Object() {"0", "00", "000", "0000"})
        Me.number_format_list_3.Location = New System.Drawing.Point(219, 112)
        Me.number_format_list_3.Name = "number_format_list_3"
        Me.number_format_list_3.Size = New System.Drawing.Size(51, 24)
        Me.number_format_list_3.TabIndex = 52
        '
        'direction_list_3
        '
        Me.direction_list_3.BackColor = System.Drawing.SystemColors.Window
        Me.direction_list_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.direction_list_3.DropDownWidth = 50
        Me.direction_list_3.Enabled = False
        Me.direction_list_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.direction_list_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.direction_list_3.Items.AddRange(New Object() {"Start", "End"})
        Me.direction_list_3.Location = New System.Drawing.Point(380, 112)
        Me.direction_list_3.Name = "direction_list_3"
        Me.direction_list_3.Size = New System.Drawing.Size(60, 24)
        Me.direction_list_3.TabIndex = 53
        '
        'direction_list_4
        '
        Me.direction_list_4.BackColor = System.Drawing.SystemColors.Window
        Me.direction_list_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.direction_list_4.DropDownWidth = 50
        Me.direction_list_4.Enabled = False
        Me.direction_list_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.direction_list_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.direction_list_4.Items.AddRange(New Object() {"Start", "End"})
        Me.direction_list_4.Location = New System.Drawing.Point(226, 149)
        Me.direction_list_4.Name = "direction_list_4"
        Me.direction_list_4.Size = New System.Drawing.Size(60, 24)
        Me.direction_list_4.TabIndex = 55
        '
        'number_format_list_2
        '
        Me.number_format_list_2.BackColor = System.Drawing.SystemColors.Window
        Me.number_format_list_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.number_format_list_2.DropDownWidth = 50
        Me.number_format_list_2.Enabled = False
        Me.number_format_list_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.number_format_list_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_format_list_2.Items.AddRange(New Object() {"0", "00", "000", "0000"})
        Me.number_format_list_2.Location = New System.Drawing.Point(468, 75)
        Me.number_format_list_2.Name = "number_format_list_2"
        Me.number_format_list_2.Size = New System.Drawing.Size(51, 24)
        Me.number_format_list_2.TabIndex = 54
        '
        'number_format_list_1
        '
        Me.number_format_list_1.BackColor = System.Drawing.SystemColors.Window
        Me.number_format_list_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.number_format_list_1.DropDownWidth = 50
        Me.number_format_list_1.Enabled = False
        Me.number_format_list_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.number_format_list_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.number_format_list_1.Items.AddRange(New Object() {"0", "00", "000", "0000"})
        Me.number_format_list_1.Location = New System.Drawing.Point(468, 38)
        Me.number_format_list_1.Name = "number_format_list_1"
        Me.number_format_list_1.Size = New System.Drawing.Size(51, 24)
        Me.number_format_list_1.TabIndex = 51
        '
        'Rename_Files
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(571, 521)
        Me.Controls.Add(Me.Label_4_1)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.Label_3_5)
        Me.Controls.Add(Me.Label_2_5)
        Me.Controls.Add(Me.Label_1_2)
        Me.Controls.Add(Me.preview_btn)
        Me.Controls.Add(Me.Audio_chkbox)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label_3_2)
        Me.Controls.Add(Me.Label_2_1)
        Me.Controls.Add(Me.Label_2_4)
        Me.Controls.Add(Me.Label_1_1)
        Me.Controls.Add(Me.all_types_chkbox)
        Me.Controls.Add(Me.pictures_chkbox)
        Me.Controls.Add(Me.subtitle_chkbox)
        Me.Controls.Add(Me.videos_chkbox)
        Me.Controls.Add(Me.load_files_btn)
        Me.Controls.Add(Me.cancel_btn)
        Me.Controls.Add(Me.preview_list)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label_3_1)
        Me.Controls.Add(Me.Label_3_4)
        Me.Controls.Add(Me.Label_4_3)
        Me.Controls.Add(Me.Label_4_2)
        Me.Controls.Add(Me.Label_2_2)
        Me.Controls.Add(Me.Label_3_3)
        Me.Controls.Add(Me.Label_2_3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rename_files_btn)
        Me.Controls.Add(Me.out_btn)
        Me.Controls.Add(Me.in_btn)
        Me.Controls.Add(Me.preview_new_name_list)
        Me.Controls.Add(Me.original_list)
        Me.Controls.Add(Me.select_all_preview_chkbox)
        Me.Controls.Add(Me.select_all_original_chkbox)
        Me.Controls.Add(Me.select_folder_btn)
        Me.Controls.Add(Me.start_number_box)
        Me.Controls.Add(Me.num_of_char_box_4)
        Me.Controls.Add(Me.num_of_char_box_2)
        Me.Controls.Add(Me.add_text_box_3)
        Me.Controls.Add(Me.this_text_box_2)
        Me.Controls.Add(Me.replace_text_box_2)
        Me.Controls.Add(Me.new_name_box_1)
        Me.Controls.Add(Me.number_format_list_3)
        Me.Controls.Add(Me.direction_list_3)
        Me.Controls.Add(Me.direction_list_4)
        Me.Controls.Add(Me.number_format_list_2)
        Me.Controls.Add(Me.number_format_list_1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Rename_Files"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rename Files Tool by Renlalia Talrizo"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_4_1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label_3_5 As System.Windows.Forms.Label
    Friend WithEvents Label_2_5 As System.Windows.Forms.Label
    Friend WithEvents Label_1_2 As System.Windows.Forms.Label
    Friend WithEvents preview_btn As System.Windows.Forms.Button
    Friend WithEvents Audio_chkbox As System.Windows.Forms.CheckBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents path_lbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents original_files_status_lbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents rename_files_status_lbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label_3_2 As System.Windows.Forms.Label
    Friend WithEvents Label_2_1 As System.Windows.Forms.Label
    Friend WithEvents Label_2_4 As System.Windows.Forms.Label
    Friend WithEvents Label_1_1 As System.Windows.Forms.Label
    Friend WithEvents all_types_chkbox As System.Windows.Forms.CheckBox
    Friend WithEvents pictures_chkbox As System.Windows.Forms.CheckBox
    Friend WithEvents subtitle_chkbox As System.Windows.Forms.CheckBox
    Friend WithEvents videos_chkbox As System.Windows.Forms.CheckBox
    Friend WithEvents load_files_btn As System.Windows.Forms.Button
    Friend WithEvents cancel_btn As System.Windows.Forms.Button
    Friend WithEvents preview_list As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_3_1 As System.Windows.Forms.Label
    Friend WithEvents Label_3_4 As System.Windows.Forms.Label
    Friend WithEvents Label_4_3 As System.Windows.Forms.Label
    Friend WithEvents Label_4_2 As System.Windows.Forms.Label
    Friend WithEvents Label_2_2 As System.Windows.Forms.Label
    Friend WithEvents Label_3_3 As System.Windows.Forms.Label
    Friend WithEvents Label_2_3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rename_files_btn As System.Windows.Forms.Button
    Friend WithEvents out_btn As System.Windows.Forms.Button
    Friend WithEvents in_btn As System.Windows.Forms.Button
    Friend WithEvents preview_new_name_list As System.Windows.Forms.ListBox
    Friend WithEvents original_list As System.Windows.Forms.ListBox
    Friend WithEvents select_all_preview_chkbox As System.Windows.Forms.CheckBox
    Friend WithEvents select_all_original_chkbox As System.Windows.Forms.CheckBox
    Friend WithEvents select_folder_btn As System.Windows.Forms.Button
    Friend WithEvents start_number_box As System.Windows.Forms.TextBox
    Friend WithEvents num_of_char_box_4 As System.Windows.Forms.TextBox
    Friend WithEvents num_of_char_box_2 As System.Windows.Forms.TextBox
    Friend WithEvents add_text_box_3 As System.Windows.Forms.TextBox
    Friend WithEvents this_text_box_2 As System.Windows.Forms.TextBox
    Friend WithEvents replace_text_box_2 As System.Windows.Forms.TextBox
    Friend WithEvents new_name_box_1 As System.Windows.Forms.TextBox
    Friend WithEvents number_format_list_3 As System.Windows.Forms.ComboBox
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents direction_list_3 As System.Windows.Forms.ComboBox
    Friend WithEvents direction_list_4 As System.Windows.Forms.ComboBox
    Friend WithEvents number_format_list_2 As System.Windows.Forms.ComboBox
    Friend WithEvents number_format_list_1 As System.Windows.Forms.ComboBox

End Class
