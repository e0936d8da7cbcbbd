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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txt_Uncompressed = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_Compressed = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmd_Compress = New System.Windows.Forms.Button()
        Me.cmd_Decompress = New System.Windows.Forms.Button()
        Me.cbo_Encoding = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chk_use_encryption = New System.Windows.Forms.CheckBox()
        Me.txt_Passphrase = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_Suffix = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chk_Use_Prefix_Suffix = New System.Windows.Forms.CheckBox()
        Me.txt_Prefix = New System.Windows.Forms.TextBox()
        Me.pgb_Compressed_Percentage = New System.Windows.Forms.ProgressBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmd_Clear_Uncompressed = New System.Windows.Forms.Button()
        Me.txt_Compressed_Size = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmd_Clear_Compressed = New System.Windows.Forms.Button()
        Me.txt_UnCompressed_Size = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_Compression_Ratio = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ContextMenuStrip2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_Uncompressed
        '
        Me.txt_Uncompressed.BackColor = System.Drawing.Color.Black
        Me.txt_Uncompressed.ContextMenuStrip = Me.ContextMenuStrip1
        Me.txt_Uncompressed.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Uncompressed.ForeColor = System.Drawing.Color.Gold
        Me.txt_Uncompressed.Location = New System.Drawing.Point(12, 12)
        Me.txt_Uncompressed.Multiline = True
        Me.txt_Uncompressed.Name = "txt_Uncompressed"
        Me.txt_Uncompressed.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Uncompressed.Size = New System.Drawing.Size(404, 117)
        Me.txt_Uncompressed.TabIndex = 0
        Me.txt_Uncompressed.Text = "Your text here"
        Me.txt_Uncompressed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(751, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Uncompressed:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(764, 161)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Compressed:"
        Me.Label2.Visible = False
        '
        'txt_Compressed
        '
        Me.txt_Compressed.BackColor = System.Drawing.Color.Black
        Me.txt_Compressed.ContextMenuStrip = Me.ContextMenuStrip2
        Me.txt_Compressed.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Compressed.ForeColor = System.Drawing.Color.Gold
        Me.txt_Compressed.Location = New System.Drawing.Point(12, 164)
        Me.txt_Compressed.Multiline = True
        Me.txt_Compressed.Name = "txt_Compressed"
        Me.txt_Compressed.ReadOnly = True
        Me.txt_Compressed.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Compressed.Size = New System.Drawing.Size(404, 209)
        Me.txt_Compressed.TabIndex = 2
        Me.txt_Compressed.Text = "Compressed Text"
        Me.txt_Compressed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.CutToolStripMenuItem1, Me.SelectAllToolStripMenuItem1, Me.ClearToolStripMenuItem1, Me.UndoToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(128, 136)
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.CopyToolStripMenuItem1.ForeColor = System.Drawing.Color.Lime
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.PasteToolStripMenuItem1.ForeColor = System.Drawing.Color.Lime
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.CutToolStripMenuItem1.ForeColor = System.Drawing.Color.Lime
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.SelectAllToolStripMenuItem1.ForeColor = System.Drawing.Color.Lime
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select all"
        '
        'ClearToolStripMenuItem1
        '
        Me.ClearToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.ClearToolStripMenuItem1.ForeColor = System.Drawing.Color.Lime
        Me.ClearToolStripMenuItem1.Name = "ClearToolStripMenuItem1"
        Me.ClearToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.ClearToolStripMenuItem1.Text = "Clear"
        '
        'UndoToolStripMenuItem1
        '
        Me.UndoToolStripMenuItem1.BackColor = System.Drawing.Color.Black
        Me.UndoToolStripMenuItem1.ForeColor = System.Drawing.Color.Lime
        Me.UndoToolStripMenuItem1.Name = "UndoToolStripMenuItem1"
        Me.UndoToolStripMenuItem1.Size = New System.Drawing.Size(127, 22)
        Me.UndoToolStripMenuItem1.Text = "Undo"
        '
        'cmd_Compress
        '
        Me.cmd_Compress.BackColor = System.Drawing.Color.Black
        Me.cmd_Compress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_Compress.ForeColor = System.Drawing.Color.Lime
        Me.cmd_Compress.Location = New System.Drawing.Point(12, 135)
        Me.cmd_Compress.Name = "cmd_Compress"
        Me.cmd_Compress.Size = New System.Drawing.Size(132, 23)
        Me.cmd_Compress.TabIndex = 4
        Me.cmd_Compress.Text = "Compress"
        Me.cmd_Compress.UseVisualStyleBackColor = False
        '
        'cmd_Decompress
        '
        Me.cmd_Decompress.BackColor = System.Drawing.Color.Black
        Me.cmd_Decompress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_Decompress.ForeColor = System.Drawing.Color.Lime
        Me.cmd_Decompress.Location = New System.Drawing.Point(279, 135)
        Me.cmd_Decompress.Name = "cmd_Decompress"
        Me.cmd_Decompress.Size = New System.Drawing.Size(137, 23)
        Me.cmd_Decompress.TabIndex = 5
        Me.cmd_Decompress.Text = "Decompress"
        Me.cmd_Decompress.UseVisualStyleBackColor = False
        '
        'cbo_Encoding
        '
        Me.cbo_Encoding.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbo_Encoding.BackColor = System.Drawing.Color.Black
        Me.cbo_Encoding.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbo_Encoding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_Encoding.FormattingEnabled = True
        Me.cbo_Encoding.Items.AddRange(New Object() {"ASCII", "UTF-7", "UTF-8", "UTF-16", "UTF-32"})
        Me.cbo_Encoding.Location = New System.Drawing.Point(28, 40)
        Me.cbo_Encoding.Name = "cbo_Encoding"
        Me.cbo_Encoding.Size = New System.Drawing.Size(86, 21)
        Me.cbo_Encoding.TabIndex = 14
        Me.cbo_Encoding.Text = "UTF-8"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(25, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Text Encoding:"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.chk_use_encryption)
        Me.GroupBox1.Controls.Add(Me.txt_Passphrase)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txt_Suffix)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.chk_Use_Prefix_Suffix)
        Me.GroupBox1.Controls.Add(Me.txt_Prefix)
        Me.GroupBox1.Controls.Add(Me.cbo_Encoding)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(767, 191)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(77, 106)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Options:"
        Me.GroupBox1.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(402, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Passphrase:"
        '
        'chk_use_encryption
        '
        Me.chk_use_encryption.AutoSize = True
        Me.chk_use_encryption.BackColor = System.Drawing.Color.Black
        Me.chk_use_encryption.Location = New System.Drawing.Point(406, 19)
        Me.chk_use_encryption.Name = "chk_use_encryption"
        Me.chk_use_encryption.Size = New System.Drawing.Size(225, 17)
        Me.chk_use_encryption.TabIndex = 21
        Me.chk_use_encryption.Text = "Use 256bit Encryption (RijndaelManaged):"
        Me.chk_use_encryption.UseVisualStyleBackColor = False
        '
        'txt_Passphrase
        '
        Me.txt_Passphrase.BackColor = System.Drawing.Color.Black
        Me.txt_Passphrase.Enabled = False
        Me.txt_Passphrase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Passphrase.Location = New System.Drawing.Point(473, 45)
        Me.txt_Passphrase.Name = "txt_Passphrase"
        Me.txt_Passphrase.Size = New System.Drawing.Size(141, 20)
        Me.txt_Passphrase.TabIndex = 22
        Me.txt_Passphrase.Text = "magic_word"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(181, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Suffix:"
        '
        'txt_Suffix
        '
        Me.txt_Suffix.BackColor = System.Drawing.Color.Black
        Me.txt_Suffix.Enabled = False
        Me.txt_Suffix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Suffix.Location = New System.Drawing.Point(223, 71)
        Me.txt_Suffix.Name = "txt_Suffix"
        Me.txt_Suffix.Size = New System.Drawing.Size(141, 20)
        Me.txt_Suffix.TabIndex = 19
        Me.txt_Suffix.Text = "</COMPRESSED>"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(187, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Prefix:"
        '
        'chk_Use_Prefix_Suffix
        '
        Me.chk_Use_Prefix_Suffix.AutoSize = True
        Me.chk_Use_Prefix_Suffix.BackColor = System.Drawing.Color.Black
        Me.chk_Use_Prefix_Suffix.Location = New System.Drawing.Point(156, 19)
        Me.chk_Use_Prefix_Suffix.Name = "chk_Use_Prefix_Suffix"
        Me.chk_Use_Prefix_Suffix.Size = New System.Drawing.Size(208, 17)
        Me.chk_Use_Prefix_Suffix.TabIndex = 16
        Me.chk_Use_Prefix_Suffix.Text = "Use Prefix/Suffix for Compressed Text:"
        Me.chk_Use_Prefix_Suffix.UseVisualStyleBackColor = False
        '
        'txt_Prefix
        '
        Me.txt_Prefix.BackColor = System.Drawing.Color.Black
        Me.txt_Prefix.Enabled = False
        Me.txt_Prefix.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Prefix.Location = New System.Drawing.Point(223, 45)
        Me.txt_Prefix.Name = "txt_Prefix"
        Me.txt_Prefix.Size = New System.Drawing.Size(141, 20)
        Me.txt_Prefix.TabIndex = 17
        Me.txt_Prefix.Text = "<COMPRESSED>"
        '
        'pgb_Compressed_Percentage
        '
        Me.pgb_Compressed_Percentage.BackColor = System.Drawing.Color.Black
        Me.pgb_Compressed_Percentage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pgb_Compressed_Percentage.Location = New System.Drawing.Point(883, 151)
        Me.pgb_Compressed_Percentage.Name = "pgb_Compressed_Percentage"
        Me.pgb_Compressed_Percentage.Size = New System.Drawing.Size(39, 23)
        Me.pgb_Compressed_Percentage.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pgb_Compressed_Percentage.TabIndex = 17
        Me.pgb_Compressed_Percentage.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.Controls.Add(Me.cmd_Clear_Uncompressed)
        Me.GroupBox2.Controls.Add(Me.txt_Compressed_Size)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.cmd_Clear_Compressed)
        Me.GroupBox2.Controls.Add(Me.txt_UnCompressed_Size)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txt_Compression_Ratio)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Location = New System.Drawing.Point(767, 344)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(10, 100)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'cmd_Clear_Uncompressed
        '
        Me.cmd_Clear_Uncompressed.BackColor = System.Drawing.Color.Black
        Me.cmd_Clear_Uncompressed.ForeColor = System.Drawing.Color.Lime
        Me.cmd_Clear_Uncompressed.Location = New System.Drawing.Point(263, 43)
        Me.cmd_Clear_Uncompressed.Name = "cmd_Clear_Uncompressed"
        Me.cmd_Clear_Uncompressed.Size = New System.Drawing.Size(117, 23)
        Me.cmd_Clear_Uncompressed.TabIndex = 12
        Me.cmd_Clear_Uncompressed.Text = "Clear Uncompressed"
        Me.cmd_Clear_Uncompressed.UseVisualStyleBackColor = False
        '
        'txt_Compressed_Size
        '
        Me.txt_Compressed_Size.BackColor = System.Drawing.Color.Black
        Me.txt_Compressed_Size.Enabled = False
        Me.txt_Compressed_Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Compressed_Size.ForeColor = System.Drawing.Color.Lime
        Me.txt_Compressed_Size.Location = New System.Drawing.Point(146, 16)
        Me.txt_Compressed_Size.Name = "txt_Compressed_Size"
        Me.txt_Compressed_Size.Size = New System.Drawing.Size(100, 20)
        Me.txt_Compressed_Size.TabIndex = 6
        Me.txt_Compressed_Size.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.ForeColor = System.Drawing.Color.Lime
        Me.Label3.Location = New System.Drawing.Point(110, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Size:"
        '
        'cmd_Clear_Compressed
        '
        Me.cmd_Clear_Compressed.BackColor = System.Drawing.Color.Black
        Me.cmd_Clear_Compressed.ForeColor = System.Drawing.Color.Lime
        Me.cmd_Clear_Compressed.Location = New System.Drawing.Point(263, 14)
        Me.cmd_Clear_Compressed.Name = "cmd_Clear_Compressed"
        Me.cmd_Clear_Compressed.Size = New System.Drawing.Size(117, 23)
        Me.cmd_Clear_Compressed.TabIndex = 13
        Me.cmd_Clear_Compressed.Text = "Clear Compressed"
        Me.cmd_Clear_Compressed.UseVisualStyleBackColor = False
        '
        'txt_UnCompressed_Size
        '
        Me.txt_UnCompressed_Size.BackColor = System.Drawing.Color.Black
        Me.txt_UnCompressed_Size.Enabled = False
        Me.txt_UnCompressed_Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_UnCompressed_Size.ForeColor = System.Drawing.Color.Lime
        Me.txt_UnCompressed_Size.Location = New System.Drawing.Point(129, 45)
        Me.txt_UnCompressed_Size.Name = "txt_UnCompressed_Size"
        Me.txt_UnCompressed_Size.Size = New System.Drawing.Size(100, 20)
        Me.txt_UnCompressed_Size.TabIndex = 8
        Me.txt_UnCompressed_Size.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.ForeColor = System.Drawing.Color.Lime
        Me.Label4.Location = New System.Drawing.Point(93, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Size:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.ForeColor = System.Drawing.Color.Lime
        Me.Label5.Location = New System.Drawing.Point(17, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Ratio:"
        '
        'txt_Compression_Ratio
        '
        Me.txt_Compression_Ratio.BackColor = System.Drawing.Color.Black
        Me.txt_Compression_Ratio.Enabled = False
        Me.txt_Compression_Ratio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Compression_Ratio.ForeColor = System.Drawing.Color.Lime
        Me.txt_Compression_Ratio.Location = New System.Drawing.Point(53, 17)
        Me.txt_Compression_Ratio.Name = "txt_Compression_Ratio"
        Me.txt_Compression_Ratio.Size = New System.Drawing.Size(51, 20)
        Me.txt_Compression_Ratio.TabIndex = 10
        Me.txt_Compression_Ratio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(515, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(148, 20)
        Me.TextBox1.TabIndex = 20
        Me.TextBox1.Text = "How can you be so heart Less"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Yellow
        Me.LinkLabel1.Location = New System.Drawing.Point(0, 376)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(129, 13)
        Me.LinkLabel1.TabIndex = 21
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Created By Bravario Melredor"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Black
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(150, 135)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(123, 23)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Swap"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.CopyToolStripMenuItem.ForeColor = System.Drawing.Color.Lime
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.PasteToolStripMenuItem.ForeColor = System.Drawing.Color.Lime
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.CutToolStripMenuItem.ForeColor = System.Drawing.Color.Lime
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.SelectAllToolStripMenuItem.ForeColor = System.Drawing.Color.Lime
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.ClearToolStripMenuItem.ForeColor = System.Drawing.Color.Lime
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.ClearToolStripMenuItem.Text = "Clear"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.BackColor = System.Drawing.Color.Black
        Me.UndoToolStripMenuItem.ForeColor = System.Drawing.Color.Lime
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.UndoToolStripMenuItem.Text = "Undo"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.CutToolStripMenuItem, Me.SelectAllToolStripMenuItem, Me.ClearToolStripMenuItem, Me.UndoToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(129, 136)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(421, 389)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.pgb_Compressed_Percentage)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmd_Decompress)
        Me.Controls.Add(Me.cmd_Compress)
        Me.Controls.Add(Me.txt_Uncompressed)
        Me.Controls.Add(Me.txt_Compressed)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Text Compressor V1.0"
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_Uncompressed As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_Compressed As System.Windows.Forms.TextBox
    Friend WithEvents cmd_Compress As System.Windows.Forms.Button
    Friend WithEvents cmd_Decompress As System.Windows.Forms.Button
    Friend WithEvents cbo_Encoding As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chk_Use_Prefix_Suffix As System.Windows.Forms.CheckBox
    Friend WithEvents txt_Prefix As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chk_use_encryption As System.Windows.Forms.CheckBox
    Friend WithEvents txt_Passphrase As System.Windows.Forms.TextBox
    Friend WithEvents pgb_Compressed_Percentage As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmd_Clear_Uncompressed As System.Windows.Forms.Button
    Friend WithEvents txt_Compressed_Size As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmd_Clear_Compressed As System.Windows.Forms.Button
    Friend WithEvents txt_UnCompressed_Size As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_Compression_Ratio As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
