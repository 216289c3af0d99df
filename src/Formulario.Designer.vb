<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formulario
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.btn_procesar2 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btn_buscarFilePath = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.tex_filePath = New System.Windows.Forms.TextBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Label4 = New System.Windows.Forms.Label
        Me.btn_procesar1 = New System.Windows.Forms.Button
        Me.btn_buscarFolderPath = New System.Windows.Forms.Button
        Me.tex_folderPath = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.tool_New = New System.Windows.Forms.ToolStripMenuItem
        Me.tool_Close = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.tool_About = New System.Windows.Forms.ToolStripMenuItem
        Me.tool_Help = New System.Windows.Forms.ToolStripMenuItem
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.Label8 = New System.Windows.Forms.Label
        Me.tex_valorK = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btn_buscarOuputFilePath = New System.Windows.Forms.Button
        Me.rbtn_ModoD = New System.Windows.Forms.RadioButton
        Me.rbtn_ModoC = New System.Windows.Forms.RadioButton
        Me.tex_ouputFilePath = New System.Windows.Forms.TextBox
        Me.tex_documentosOmitidos = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.tex_documentosLeidos = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.tex_Porcentaje = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.tex_nroTotalPalabrasLexica = New System.Windows.Forms.TextBox
        Me.tex_nroPalabrasLexica = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.tex_nroTotalPalabrasCorpus = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.btn_Save = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.btn_procesar3 = New System.Windows.Forms.Button
        Me.tex_nroPalabrasResultado = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.tex_nroPalabrasCorpus = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(305, 155)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(220, 433)
        Me.DataGridView2.TabIndex = 19
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(302, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Normalization"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Absolute", "Normalized", "Normalized on Thousands", "Normalized on Millions"})
        Me.ComboBox2.Location = New System.Drawing.Point(305, 107)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox2.TabIndex = 17
        '
        'btn_procesar2
        '
        Me.btn_procesar2.Enabled = False
        Me.btn_procesar2.Location = New System.Drawing.Point(461, 107)
        Me.btn_procesar2.Name = "btn_procesar2"
        Me.btn_procesar2.Size = New System.Drawing.Size(64, 23)
        Me.btn_procesar2.TabIndex = 16
        Me.btn_procesar2.Text = "Run"
        Me.btn_procesar2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Absolute", "Normalized", "Normalized on Thousands", "Normalized on Millions"})
        Me.ComboBox1.Location = New System.Drawing.Point(22, 107)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox1.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Normalization"
        '
        'btn_buscarFilePath
        '
        Me.btn_buscarFilePath.Location = New System.Drawing.Point(500, 60)
        Me.btn_buscarFilePath.Name = "btn_buscarFilePath"
        Me.btn_buscarFilePath.Size = New System.Drawing.Size(25, 23)
        Me.btn_buscarFilePath.TabIndex = 13
        Me.btn_buscarFilePath.Text = "..."
        Me.btn_buscarFilePath.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(302, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "File Path"
        '
        'tex_filePath
        '
        Me.tex_filePath.Location = New System.Drawing.Point(305, 60)
        Me.tex_filePath.Name = "tex_filePath"
        Me.tex_filePath.ReadOnly = True
        Me.tex_filePath.Size = New System.Drawing.Size(189, 20)
        Me.tex_filePath.TabIndex = 11
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(22, 155)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(220, 433)
        Me.DataGridView1.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Frequency List"
        '
        'btn_procesar1
        '
        Me.btn_procesar1.Enabled = False
        Me.btn_procesar1.Location = New System.Drawing.Point(178, 105)
        Me.btn_procesar1.Name = "btn_procesar1"
        Me.btn_procesar1.Size = New System.Drawing.Size(64, 23)
        Me.btn_procesar1.TabIndex = 3
        Me.btn_procesar1.Text = "Run"
        Me.btn_procesar1.UseVisualStyleBackColor = True
        '
        'btn_buscarFolderPath
        '
        Me.btn_buscarFolderPath.Location = New System.Drawing.Point(218, 57)
        Me.btn_buscarFolderPath.Name = "btn_buscarFolderPath"
        Me.btn_buscarFolderPath.Size = New System.Drawing.Size(24, 23)
        Me.btn_buscarFolderPath.TabIndex = 2
        Me.btn_buscarFolderPath.Text = "..."
        Me.btn_buscarFolderPath.UseVisualStyleBackColor = True
        '
        'tex_folderPath
        '
        Me.tex_folderPath.Location = New System.Drawing.Point(22, 57)
        Me.tex_folderPath.Name = "tex_folderPath"
        Me.tex_folderPath.ReadOnly = True
        Me.tex_folderPath.Size = New System.Drawing.Size(190, 20)
        Me.tex_folderPath.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Folder Path"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem3})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(954, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_New, Me.tool_Close})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'tool_New
        '
        Me.tool_New.Image = My.Resources.Resources.new_document
        Me.tool_New.Name = "tool_New"
        Me.tool_New.Size = New System.Drawing.Size(103, 22)
        Me.tool_New.Text = "New"
        '
        'tool_Close
        '
        Me.tool_Close.Image = My.Resources.Resources._exit
        Me.tool_Close.Name = "tool_Close"
        Me.tool_Close.Size = New System.Drawing.Size(103, 22)
        Me.tool_Close.Text = "Close"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool_About, Me.tool_Help})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(44, 20)
        Me.ToolStripMenuItem3.Text = "Help"
        '
        'tool_About
        '
        Me.tool_About.Image = My.Resources.Resources.user_info
        Me.tool_About.Name = "tool_About"
        Me.tool_About.Size = New System.Drawing.Size(114, 22)
        Me.tool_About.Text = "About"
        '
        'tool_Help
        '
        Me.tool_Help.Image = My.Resources.Resources.how_to
        Me.tool_Help.Name = "tool_Help"
        Me.tool_Help.Size = New System.Drawing.Size(114, 22)
        Me.tool_Help.Text = "Manual"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(587, 155)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.Size = New System.Drawing.Size(321, 433)
        Me.DataGridView3.TabIndex = 21
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(584, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Value of K"
        '
        'tex_valorK
        '
        Me.tex_valorK.Location = New System.Drawing.Point(587, 107)
        Me.tex_valorK.Name = "tex_valorK"
        Me.tex_valorK.Size = New System.Drawing.Size(73, 20)
        Me.tex_valorK.TabIndex = 24
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btn_buscarOuputFilePath)
        Me.GroupBox1.Controls.Add(Me.rbtn_ModoD)
        Me.GroupBox1.Controls.Add(Me.rbtn_ModoC)
        Me.GroupBox1.Controls.Add(Me.tex_ouputFilePath)
        Me.GroupBox1.Controls.Add(Me.tex_documentosOmitidos)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.tex_documentosLeidos)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.tex_Porcentaje)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.tex_nroTotalPalabrasLexica)
        Me.GroupBox1.Controls.Add(Me.tex_nroPalabrasLexica)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.tex_nroTotalPalabrasCorpus)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.btn_Save)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.btn_procesar3)
        Me.GroupBox1.Controls.Add(Me.tex_nroPalabrasResultado)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.tex_nroPalabrasCorpus)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tex_valorK)
        Me.GroupBox1.Controls.Add(Me.DataGridView3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.tex_folderPath)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.btn_procesar2)
        Me.GroupBox1.Controls.Add(Me.btn_buscarFolderPath)
        Me.GroupBox1.Controls.Add(Me.btn_buscarFilePath)
        Me.GroupBox1.Controls.Add(Me.DataGridView2)
        Me.GroupBox1.Controls.Add(Me.btn_procesar1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.tex_filePath)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(929, 668)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        '
        'btn_buscarOuputFilePath
        '
        Me.btn_buscarOuputFilePath.Location = New System.Drawing.Point(792, 65)
        Me.btn_buscarOuputFilePath.Name = "btn_buscarOuputFilePath"
        Me.btn_buscarOuputFilePath.Size = New System.Drawing.Size(25, 23)
        Me.btn_buscarOuputFilePath.TabIndex = 57
        Me.btn_buscarOuputFilePath.Text = "..."
        Me.btn_buscarOuputFilePath.UseVisualStyleBackColor = True
        '
        'rbtn_ModoD
        '
        Me.rbtn_ModoD.AutoSize = True
        Me.rbtn_ModoD.Location = New System.Drawing.Point(754, 108)
        Me.rbtn_ModoD.Name = "rbtn_ModoD"
        Me.rbtn_ModoD.Size = New System.Drawing.Size(63, 17)
        Me.rbtn_ModoD.TabIndex = 56
        Me.rbtn_ModoD.Text = "Mode D"
        Me.rbtn_ModoD.UseVisualStyleBackColor = True
        '
        'rbtn_ModoC
        '
        Me.rbtn_ModoC.AutoSize = True
        Me.rbtn_ModoC.Checked = True
        Me.rbtn_ModoC.Location = New System.Drawing.Point(686, 108)
        Me.rbtn_ModoC.Name = "rbtn_ModoC"
        Me.rbtn_ModoC.Size = New System.Drawing.Size(62, 17)
        Me.rbtn_ModoC.TabIndex = 55
        Me.rbtn_ModoC.TabStop = True
        Me.rbtn_ModoC.Text = "Mode C"
        Me.rbtn_ModoC.UseVisualStyleBackColor = True
        '
        'tex_ouputFilePath
        '
        Me.tex_ouputFilePath.Location = New System.Drawing.Point(587, 65)
        Me.tex_ouputFilePath.Name = "tex_ouputFilePath"
        Me.tex_ouputFilePath.ReadOnly = True
        Me.tex_ouputFilePath.Size = New System.Drawing.Size(189, 20)
        Me.tex_ouputFilePath.TabIndex = 53
        '
        'tex_documentosOmitidos
        '
        Me.tex_documentosOmitidos.Location = New System.Drawing.Point(149, 642)
        Me.tex_documentosOmitidos.Name = "tex_documentosOmitidos"
        Me.tex_documentosOmitidos.ReadOnly = True
        Me.tex_documentosOmitidos.Size = New System.Drawing.Size(95, 20)
        Me.tex_documentosOmitidos.TabIndex = 52
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(146, 626)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(101, 13)
        Me.Label20.TabIndex = 51
        Me.Label20.Text = "Omitted documents:"
        '
        'tex_documentosLeidos
        '
        Me.tex_documentosLeidos.Location = New System.Drawing.Point(22, 642)
        Me.tex_documentosLeidos.Name = "tex_documentosLeidos"
        Me.tex_documentosLeidos.ReadOnly = True
        Me.tex_documentosLeidos.Size = New System.Drawing.Size(95, 20)
        Me.tex_documentosLeidos.TabIndex = 50
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(19, 626)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 13)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "Used documents:"
        '
        'tex_Porcentaje
        '
        Me.tex_Porcentaje.AutoSize = True
        Me.tex_Porcentaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tex_Porcentaje.Location = New System.Drawing.Point(568, 633)
        Me.tex_Porcentaje.Name = "tex_Porcentaje"
        Me.tex_Porcentaje.Size = New System.Drawing.Size(0, 13)
        Me.tex_Porcentaje.TabIndex = 48
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(427, 591)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(99, 13)
        Me.Label18.TabIndex = 46
        Me.Label18.Text = "No. of words (total):"
        '
        'tex_nroTotalPalabrasLexica
        '
        Me.tex_nroTotalPalabrasLexica.Location = New System.Drawing.Point(430, 607)
        Me.tex_nroTotalPalabrasLexica.Name = "tex_nroTotalPalabrasLexica"
        Me.tex_nroTotalPalabrasLexica.ReadOnly = True
        Me.tex_nroTotalPalabrasLexica.Size = New System.Drawing.Size(95, 20)
        Me.tex_nroTotalPalabrasLexica.TabIndex = 45
        '
        'tex_nroPalabrasLexica
        '
        Me.tex_nroPalabrasLexica.Location = New System.Drawing.Point(305, 607)
        Me.tex_nroPalabrasLexica.Name = "tex_nroPalabrasLexica"
        Me.tex_nroPalabrasLexica.ReadOnly = True
        Me.tex_nroPalabrasLexica.Size = New System.Drawing.Size(95, 20)
        Me.tex_nroPalabrasLexica.TabIndex = 44
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(302, 591)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 13)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "No. of different words:"
        '
        'tex_nroTotalPalabrasCorpus
        '
        Me.tex_nroTotalPalabrasCorpus.Location = New System.Drawing.Point(148, 607)
        Me.tex_nroTotalPalabrasCorpus.Name = "tex_nroTotalPalabrasCorpus"
        Me.tex_nroTotalPalabrasCorpus.ReadOnly = True
        Me.tex_nroTotalPalabrasCorpus.Size = New System.Drawing.Size(94, 20)
        Me.tex_nroTotalPalabrasCorpus.TabIndex = 42
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(145, 591)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 13)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "No. of words (total):"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(333, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(161, 19)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "GENERAL LEXICON"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(664, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 19)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "RESULTS"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(94, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 19)
        Me.Label14.TabIndex = 38
        Me.Label14.Text = "CORPUS"
        '
        'btn_Save
        '
        Me.btn_Save.Enabled = False
        Me.btn_Save.Location = New System.Drawing.Point(825, 594)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(83, 23)
        Me.btn_Save.TabIndex = 36
        Me.btn_Save.Text = "Save Results"
        Me.btn_Save.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(584, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 13)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Output File Path"
        '
        'btn_procesar3
        '
        Me.btn_procesar3.Enabled = False
        Me.btn_procesar3.Location = New System.Drawing.Point(833, 108)
        Me.btn_procesar3.Name = "btn_procesar3"
        Me.btn_procesar3.Size = New System.Drawing.Size(75, 23)
        Me.btn_procesar3.TabIndex = 33
        Me.btn_procesar3.Text = "Run"
        Me.btn_procesar3.UseVisualStyleBackColor = True
        '
        'tex_nroPalabrasResultado
        '
        Me.tex_nroPalabrasResultado.Location = New System.Drawing.Point(587, 607)
        Me.tex_nroPalabrasResultado.Name = "tex_nroPalabrasResultado"
        Me.tex_nroPalabrasResultado.ReadOnly = True
        Me.tex_nroPalabrasResultado.Size = New System.Drawing.Size(76, 20)
        Me.tex_nroPalabrasResultado.TabIndex = 32
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(584, 591)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 13)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "Number of words:"
        '
        'tex_nroPalabrasCorpus
        '
        Me.tex_nroPalabrasCorpus.Location = New System.Drawing.Point(22, 607)
        Me.tex_nroPalabrasCorpus.Name = "tex_nroPalabrasCorpus"
        Me.tex_nroPalabrasCorpus.ReadOnly = True
        Me.tex_nroPalabrasCorpus.Size = New System.Drawing.Size(95, 20)
        Me.tex_nroPalabrasCorpus.TabIndex = 28
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(19, 591)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(111, 13)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "No. of different words:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(584, 138)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 13)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Frequency List"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(302, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 13)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Frequency List"
        '
        'Formulario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(954, 702)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Formulario"
        Me.Text = "LexisTerm"
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btn_procesar1 As System.Windows.Forms.Button
    Friend WithEvents btn_buscarFolderPath As System.Windows.Forms.Button
    Friend WithEvents tex_folderPath As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tool_New As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tool_Close As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tool_About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tool_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tex_filePath As System.Windows.Forms.TextBox
    Friend WithEvents btn_buscarFilePath As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents btn_procesar2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tex_valorK As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tex_nroPalabrasCorpus As System.Windows.Forms.TextBox
    Friend WithEvents tex_nroPalabrasResultado As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btn_procesar3 As System.Windows.Forms.Button
    Friend WithEvents btn_Save As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tex_nroTotalPalabrasCorpus As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tex_nroTotalPalabrasLexica As System.Windows.Forms.TextBox
    Friend WithEvents tex_nroPalabrasLexica As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tex_Porcentaje As System.Windows.Forms.Label
    Friend WithEvents tex_documentosLeidos As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tex_documentosOmitidos As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tex_ouputFilePath As System.Windows.Forms.TextBox
    Friend WithEvents rbtn_ModoD As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn_ModoC As System.Windows.Forms.RadioButton
    Friend WithEvents btn_buscarOuputFilePath As System.Windows.Forms.Button

End Class
