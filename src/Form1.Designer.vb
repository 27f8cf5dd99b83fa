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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtOS = New System.Windows.Forms.TextBox()
        Me.CPUCores = New System.Windows.Forms.TextBox()
        Me.txtOSVersion = New System.Windows.Forms.TextBox()
        Me.txtIdent = New System.Windows.Forms.TextBox()
        Me.txtPlatform = New System.Windows.Forms.TextBox()
        Me.txtVendor = New System.Windows.Forms.TextBox()
        Me.txtLanguage = New System.Windows.Forms.TextBox()
        Me.txtCPUMHz = New System.Windows.Forms.TextBox()
        Me.txtbit = New System.Windows.Forms.TextBox()
        Me.txtCPUM = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.pb = New System.Windows.Forms.ProgressBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnChangeDecrypt = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtDestinationDecrypt = New System.Windows.Forms.TextBox()
        Me.btnDecrypt = New System.Windows.Forms.Button()
        Me.txtConfirmDecrypt = New System.Windows.Forms.TextBox()
        Me.txtPasswordDecrypt = New System.Windows.Forms.TextBox()
        Me.btnBrosweDecrypt = New System.Windows.Forms.Button()
        Me.txtBrosweDecrypt = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnChangeEncrypt = New System.Windows.Forms.Button()
        Me.btnEncrypt = New System.Windows.Forms.Button()
        Me.txtDestinationEncrypt = New System.Windows.Forms.TextBox()
        Me.txtConfirmEncrypt = New System.Windows.Forms.TextBox()
        Me.txtPasswordEncrypt = New System.Windows.Forms.TextBox()
        Me.btnBrosweEncrypt = New System.Windows.Forms.Button()
        Me.txtBroswe = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TripleDESPath = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TripleDESDecryption = New System.Windows.Forms.TextBox()
        Me.TripleDESEncryption = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TxtBrowse = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.BtnLock = New System.Windows.Forms.Button()
        Me.BtnUnlock = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.txtTripleDES_Password = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip4 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip5 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip6 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FolderBrowserDialog2 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip7 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip8 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(753, 82)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo_2
        Me.PictureBox1.Location = New System.Drawing.Point(302, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri Light", 15.75!)
        Me.Label1.Location = New System.Drawing.Point(372, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 26)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Kryptos"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Location = New System.Drawing.Point(12, 100)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(753, 424)
        Me.Panel2.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(751, 422)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(743, 392)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "System Information"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.txtOS)
        Me.Panel3.Controls.Add(Me.CPUCores)
        Me.Panel3.Controls.Add(Me.txtOSVersion)
        Me.Panel3.Controls.Add(Me.txtIdent)
        Me.Panel3.Controls.Add(Me.txtPlatform)
        Me.Panel3.Controls.Add(Me.txtVendor)
        Me.Panel3.Controls.Add(Me.txtLanguage)
        Me.Panel3.Controls.Add(Me.txtCPUMHz)
        Me.Panel3.Controls.Add(Me.txtbit)
        Me.Panel3.Controls.Add(Me.txtCPUM)
        Me.Panel3.Location = New System.Drawing.Point(13, 31)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(717, 330)
        Me.Panel3.TabIndex = 10
        '
        'txtOS
        '
        Me.txtOS.BackColor = System.Drawing.SystemColors.Control
        Me.txtOS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOS.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!)
        Me.txtOS.Location = New System.Drawing.Point(22, 12)
        Me.txtOS.Name = "txtOS"
        Me.txtOS.ReadOnly = True
        Me.txtOS.Size = New System.Drawing.Size(671, 25)
        Me.txtOS.TabIndex = 0
        Me.txtOS.Text = "Retrieving..."
        '
        'CPUCores
        '
        Me.CPUCores.BackColor = System.Drawing.SystemColors.Control
        Me.CPUCores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CPUCores.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!)
        Me.CPUCores.Location = New System.Drawing.Point(22, 291)
        Me.CPUCores.Name = "CPUCores"
        Me.CPUCores.ReadOnly = True
        Me.CPUCores.Size = New System.Drawing.Size(671, 25)
        Me.CPUCores.TabIndex = 9
        Me.CPUCores.Text = "Retrieving..."
        '
        'txtOSVersion
        '
        Me.txtOSVersion.BackColor = System.Drawing.SystemColors.Control
        Me.txtOSVersion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOSVersion.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!)
        Me.txtOSVersion.Location = New System.Drawing.Point(22, 43)
        Me.txtOSVersion.Name = "txtOSVersion"
        Me.txtOSVersion.ReadOnly = True
        Me.txtOSVersion.Size = New System.Drawing.Size(671, 25)
        Me.txtOSVersion.TabIndex = 1
        Me.txtOSVersion.Text = "Retrieving..."
        '
        'txtIdent
        '
        Me.txtIdent.BackColor = System.Drawing.SystemColors.Control
        Me.txtIdent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIdent.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!)
        Me.txtIdent.Location = New System.Drawing.Point(22, 260)
        Me.txtIdent.Name = "txtIdent"
        Me.txtIdent.ReadOnly = True
        Me.txtIdent.Size = New System.Drawing.Size(671, 25)
        Me.txtIdent.TabIndex = 8
        Me.txtIdent.Text = "Retrieving..."
        '
        'txtPlatform
        '
        Me.txtPlatform.BackColor = System.Drawing.SystemColors.Control
        Me.txtPlatform.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPlatform.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!)
        Me.txtPlatform.Location = New System.Drawing.Point(22, 74)
        Me.txtPlatform.Name = "txtPlatform"
        Me.txtPlatform.ReadOnly = True
        Me.txtPlatform.Size = New System.Drawing.Size(671, 25)
        Me.txtPlatform.TabIndex = 2
        Me.txtPlatform.Text = "Retrieving..."
        '
        'txtVendor
        '
        Me.txtVendor.BackColor = System.Drawing.SystemColors.Control
        Me.txtVendor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVendor.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!)
        Me.txtVendor.Location = New System.Drawing.Point(22, 229)
        Me.txtVendor.Name = "txtVendor"
        Me.txtVendor.ReadOnly = True
        Me.txtVendor.Size = New System.Drawing.Size(671, 25)
        Me.txtVendor.TabIndex = 7
        Me.txtVendor.Text = "Retrieving..."
        '
        'txtLanguage
        '
        Me.txtLanguage.BackColor = System.Drawing.SystemColors.Control
        Me.txtLanguage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLanguage.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!)
        Me.txtLanguage.Location = New System.Drawing.Point(22, 105)
        Me.txtLanguage.Name = "txtLanguage"
        Me.txtLanguage.ReadOnly = True
        Me.txtLanguage.Size = New System.Drawing.Size(671, 25)
        Me.txtLanguage.TabIndex = 3
        Me.txtLanguage.Text = "Retrieving..."
        '
        'txtCPUMHz
        '
        Me.txtCPUMHz.BackColor = System.Drawing.SystemColors.Control
        Me.txtCPUMHz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCPUMHz.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!)
        Me.txtCPUMHz.Location = New System.Drawing.Point(22, 198)
        Me.txtCPUMHz.Name = "txtCPUMHz"
        Me.txtCPUMHz.ReadOnly = True
        Me.txtCPUMHz.Size = New System.Drawing.Size(671, 25)
        Me.txtCPUMHz.TabIndex = 6
        Me.txtCPUMHz.Text = "Retrieving..."
        '
        'txtbit
        '
        Me.txtbit.BackColor = System.Drawing.SystemColors.Control
        Me.txtbit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbit.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!)
        Me.txtbit.Location = New System.Drawing.Point(22, 136)
        Me.txtbit.Name = "txtbit"
        Me.txtbit.ReadOnly = True
        Me.txtbit.Size = New System.Drawing.Size(671, 25)
        Me.txtbit.TabIndex = 4
        Me.txtbit.Text = "Retrieving..."
        '
        'txtCPUM
        '
        Me.txtCPUM.BackColor = System.Drawing.SystemColors.Control
        Me.txtCPUM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCPUM.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!)
        Me.txtCPUM.Location = New System.Drawing.Point(22, 167)
        Me.txtCPUM.Name = "txtCPUM"
        Me.txtCPUM.ReadOnly = True
        Me.txtCPUM.Size = New System.Drawing.Size(671, 25)
        Me.txtCPUM.TabIndex = 5
        Me.txtCPUM.Text = "Retrieving..."
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.pb)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(743, 392)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Rijndael Encryption"
        '
        'pb
        '
        Me.pb.Location = New System.Drawing.Point(6, 373)
        Me.pb.Name = "pb"
        Me.pb.Size = New System.Drawing.Size(731, 11)
        Me.pb.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pb.TabIndex = 12
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel7)
        Me.GroupBox2.Controls.Add(Me.btnChangeDecrypt)
        Me.GroupBox2.Controls.Add(Me.Panel8)
        Me.GroupBox2.Controls.Add(Me.txtDestinationDecrypt)
        Me.GroupBox2.Controls.Add(Me.btnDecrypt)
        Me.GroupBox2.Controls.Add(Me.txtConfirmDecrypt)
        Me.GroupBox2.Controls.Add(Me.txtPasswordDecrypt)
        Me.GroupBox2.Controls.Add(Me.btnBrosweDecrypt)
        Me.GroupBox2.Controls.Add(Me.txtBrosweDecrypt)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(6, 193)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(731, 180)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Rijndael Decryption"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Location = New System.Drawing.Point(6, 118)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(64, 25)
        Me.Panel7.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Confirm"
        '
        'btnChangeDecrypt
        '
        Me.btnChangeDecrypt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangeDecrypt.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeDecrypt.Location = New System.Drawing.Point(650, 56)
        Me.btnChangeDecrypt.Name = "btnChangeDecrypt"
        Me.btnChangeDecrypt.Size = New System.Drawing.Size(75, 25)
        Me.btnChangeDecrypt.TabIndex = 11
        Me.btnChangeDecrypt.Text = "Change..."
        Me.ToolTip5.SetToolTip(Me.btnChangeDecrypt, "Click this button to change the location of the decrypted file(optional).")
        Me.btnChangeDecrypt.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Location = New System.Drawing.Point(6, 87)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(64, 25)
        Me.Panel8.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 17)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Password"
        '
        'txtDestinationDecrypt
        '
        Me.txtDestinationDecrypt.BackColor = System.Drawing.SystemColors.Control
        Me.txtDestinationDecrypt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDestinationDecrypt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDestinationDecrypt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestinationDecrypt.Location = New System.Drawing.Point(6, 56)
        Me.txtDestinationDecrypt.Name = "txtDestinationDecrypt"
        Me.txtDestinationDecrypt.ReadOnly = True
        Me.txtDestinationDecrypt.Size = New System.Drawing.Size(638, 25)
        Me.txtDestinationDecrypt.TabIndex = 10
        '
        'btnDecrypt
        '
        Me.btnDecrypt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDecrypt.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDecrypt.Location = New System.Drawing.Point(650, 149)
        Me.btnDecrypt.Name = "btnDecrypt"
        Me.btnDecrypt.Size = New System.Drawing.Size(75, 25)
        Me.btnDecrypt.TabIndex = 9
        Me.btnDecrypt.Text = "Decrypt"
        Me.ToolTip6.SetToolTip(Me.btnDecrypt, "Click this button to decrypt your selected file.")
        Me.btnDecrypt.UseVisualStyleBackColor = True
        '
        'txtConfirmDecrypt
        '
        Me.txtConfirmDecrypt.BackColor = System.Drawing.SystemColors.Control
        Me.txtConfirmDecrypt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtConfirmDecrypt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtConfirmDecrypt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConfirmDecrypt.Location = New System.Drawing.Point(76, 118)
        Me.txtConfirmDecrypt.Name = "txtConfirmDecrypt"
        Me.txtConfirmDecrypt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtConfirmDecrypt.Size = New System.Drawing.Size(649, 25)
        Me.txtConfirmDecrypt.TabIndex = 8
        '
        'txtPasswordDecrypt
        '
        Me.txtPasswordDecrypt.BackColor = System.Drawing.SystemColors.Control
        Me.txtPasswordDecrypt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPasswordDecrypt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPasswordDecrypt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPasswordDecrypt.Location = New System.Drawing.Point(76, 87)
        Me.txtPasswordDecrypt.Name = "txtPasswordDecrypt"
        Me.txtPasswordDecrypt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtPasswordDecrypt.Size = New System.Drawing.Size(649, 25)
        Me.txtPasswordDecrypt.TabIndex = 7
        '
        'btnBrosweDecrypt
        '
        Me.btnBrosweDecrypt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrosweDecrypt.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrosweDecrypt.Location = New System.Drawing.Point(650, 25)
        Me.btnBrosweDecrypt.Name = "btnBrosweDecrypt"
        Me.btnBrosweDecrypt.Size = New System.Drawing.Size(75, 25)
        Me.btnBrosweDecrypt.TabIndex = 6
        Me.btnBrosweDecrypt.Text = "Browse..."
        Me.ToolTip4.SetToolTip(Me.btnBrosweDecrypt, "Click this button to select the file you want to decrypt.")
        Me.btnBrosweDecrypt.UseVisualStyleBackColor = True
        '
        'txtBrosweDecrypt
        '
        Me.txtBrosweDecrypt.BackColor = System.Drawing.SystemColors.Control
        Me.txtBrosweDecrypt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBrosweDecrypt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBrosweDecrypt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBrosweDecrypt.Location = New System.Drawing.Point(6, 25)
        Me.txtBrosweDecrypt.Name = "txtBrosweDecrypt"
        Me.txtBrosweDecrypt.ReadOnly = True
        Me.txtBrosweDecrypt.Size = New System.Drawing.Size(638, 25)
        Me.txtBrosweDecrypt.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.btnChangeEncrypt)
        Me.GroupBox1.Controls.Add(Me.btnEncrypt)
        Me.GroupBox1.Controls.Add(Me.txtDestinationEncrypt)
        Me.GroupBox1.Controls.Add(Me.txtConfirmEncrypt)
        Me.GroupBox1.Controls.Add(Me.txtPasswordEncrypt)
        Me.GroupBox1.Controls.Add(Me.btnBrosweEncrypt)
        Me.GroupBox1.Controls.Add(Me.txtBroswe)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(6, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(731, 179)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Rijndael Encryption"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Location = New System.Drawing.Point(6, 118)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(64, 25)
        Me.Panel6.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Confirm"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Location = New System.Drawing.Point(6, 87)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(64, 25)
        Me.Panel5.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 17)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Password"
        '
        'btnChangeEncrypt
        '
        Me.btnChangeEncrypt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangeEncrypt.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeEncrypt.Location = New System.Drawing.Point(650, 56)
        Me.btnChangeEncrypt.Name = "btnChangeEncrypt"
        Me.btnChangeEncrypt.Size = New System.Drawing.Size(75, 25)
        Me.btnChangeEncrypt.TabIndex = 6
        Me.btnChangeEncrypt.Text = "Change..."
        Me.ToolTip2.SetToolTip(Me.btnChangeEncrypt, "Click this button to change the location of the encrypted file(optional).")
        Me.btnChangeEncrypt.UseVisualStyleBackColor = True
        '
        'btnEncrypt
        '
        Me.btnEncrypt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEncrypt.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEncrypt.Location = New System.Drawing.Point(650, 148)
        Me.btnEncrypt.Name = "btnEncrypt"
        Me.btnEncrypt.Size = New System.Drawing.Size(75, 25)
        Me.btnEncrypt.TabIndex = 4
        Me.btnEncrypt.Text = "Encrypt"
        Me.ToolTip3.SetToolTip(Me.btnEncrypt, "Click this button to encrypt your selected file.")
        Me.btnEncrypt.UseVisualStyleBackColor = True
        '
        'txtDestinationEncrypt
        '
        Me.txtDestinationEncrypt.BackColor = System.Drawing.SystemColors.Control
        Me.txtDestinationEncrypt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDestinationEncrypt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestinationEncrypt.Location = New System.Drawing.Point(6, 56)
        Me.txtDestinationEncrypt.Name = "txtDestinationEncrypt"
        Me.txtDestinationEncrypt.ReadOnly = True
        Me.txtDestinationEncrypt.Size = New System.Drawing.Size(638, 25)
        Me.txtDestinationEncrypt.TabIndex = 5
        '
        'txtConfirmEncrypt
        '
        Me.txtConfirmEncrypt.BackColor = System.Drawing.SystemColors.Control
        Me.txtConfirmEncrypt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtConfirmEncrypt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConfirmEncrypt.Location = New System.Drawing.Point(76, 118)
        Me.txtConfirmEncrypt.Name = "txtConfirmEncrypt"
        Me.txtConfirmEncrypt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtConfirmEncrypt.Size = New System.Drawing.Size(649, 25)
        Me.txtConfirmEncrypt.TabIndex = 3
        '
        'txtPasswordEncrypt
        '
        Me.txtPasswordEncrypt.BackColor = System.Drawing.SystemColors.Control
        Me.txtPasswordEncrypt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPasswordEncrypt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPasswordEncrypt.Location = New System.Drawing.Point(76, 87)
        Me.txtPasswordEncrypt.Name = "txtPasswordEncrypt"
        Me.txtPasswordEncrypt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtPasswordEncrypt.Size = New System.Drawing.Size(649, 25)
        Me.txtPasswordEncrypt.TabIndex = 2
        '
        'btnBrosweEncrypt
        '
        Me.btnBrosweEncrypt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrosweEncrypt.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrosweEncrypt.Location = New System.Drawing.Point(650, 25)
        Me.btnBrosweEncrypt.Name = "btnBrosweEncrypt"
        Me.btnBrosweEncrypt.Size = New System.Drawing.Size(75, 25)
        Me.btnBrosweEncrypt.TabIndex = 1
        Me.btnBrosweEncrypt.Text = "Browse..."
        Me.ToolTip1.SetToolTip(Me.btnBrosweEncrypt, "Click this button to select which file you want to encrypt.")
        Me.btnBrosweEncrypt.UseVisualStyleBackColor = True
        '
        'txtBroswe
        '
        Me.txtBroswe.BackColor = System.Drawing.SystemColors.Control
        Me.txtBroswe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBroswe.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBroswe.Location = New System.Drawing.Point(6, 25)
        Me.txtBroswe.Name = "txtBroswe"
        Me.txtBroswe.ReadOnly = True
        Me.txtBroswe.Size = New System.Drawing.Size(638, 25)
        Me.txtBroswe.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.TripleDESDecryption)
        Me.TabPage2.Controls.Add(Me.TripleDESEncryption)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(743, 392)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TripleDES Encryption"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.TripleDESPath)
        Me.Panel4.Location = New System.Drawing.Point(268, 6)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(467, 32)
        Me.Panel4.TabIndex = 6
        '
        'TripleDESPath
        '
        Me.TripleDESPath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TripleDESPath.Location = New System.Drawing.Point(3, 4)
        Me.TripleDESPath.Name = "TripleDESPath"
        Me.TripleDESPath.ReadOnly = True
        Me.TripleDESPath.Size = New System.Drawing.Size(461, 25)
        Me.TripleDESPath.TabIndex = 5
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(181, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(81, 32)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Decrypt"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(94, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(81, 32)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Encrypt"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(7, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 32)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Open File"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TripleDESDecryption
        '
        Me.TripleDESDecryption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TripleDESDecryption.Location = New System.Drawing.Point(374, 44)
        Me.TripleDESDecryption.Multiline = True
        Me.TripleDESDecryption.Name = "TripleDESDecryption"
        Me.TripleDESDecryption.ReadOnly = True
        Me.TripleDESDecryption.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TripleDESDecryption.Size = New System.Drawing.Size(361, 329)
        Me.TripleDESDecryption.TabIndex = 1
        '
        'TripleDESEncryption
        '
        Me.TripleDESEncryption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TripleDESEncryption.Location = New System.Drawing.Point(7, 44)
        Me.TripleDESEncryption.Multiline = True
        Me.TripleDESEncryption.Name = "TripleDESEncryption"
        Me.TripleDESEncryption.ReadOnly = True
        Me.TripleDESEncryption.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TripleDESEncryption.Size = New System.Drawing.Size(361, 329)
        Me.TripleDESEncryption.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.Panel9)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(743, 392)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Folder Locker"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.TxtBrowse)
        Me.Panel9.Controls.Add(Me.ProgressBar1)
        Me.Panel9.Controls.Add(Me.BtnLock)
        Me.Panel9.Controls.Add(Me.BtnUnlock)
        Me.Panel9.Location = New System.Drawing.Point(6, 121)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(731, 124)
        Me.Panel9.TabIndex = 5
        '
        'TxtBrowse
        '
        Me.TxtBrowse.BackColor = System.Drawing.SystemColors.Control
        Me.TxtBrowse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtBrowse.Location = New System.Drawing.Point(3, 12)
        Me.TxtBrowse.Name = "TxtBrowse"
        Me.TxtBrowse.Size = New System.Drawing.Size(723, 25)
        Me.TxtBrowse.TabIndex = 0
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(3, 87)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(723, 23)
        Me.ProgressBar1.TabIndex = 4
        '
        'BtnLock
        '
        Me.BtnLock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLock.Location = New System.Drawing.Point(367, 43)
        Me.BtnLock.Name = "BtnLock"
        Me.BtnLock.Size = New System.Drawing.Size(99, 38)
        Me.BtnLock.TabIndex = 1
        Me.BtnLock.Text = "Lock Folder"
        Me.ToolTip8.SetToolTip(Me.BtnLock, "Click this button to lock a folder.")
        Me.BtnLock.UseVisualStyleBackColor = True
        '
        'BtnUnlock
        '
        Me.BtnUnlock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUnlock.Location = New System.Drawing.Point(262, 43)
        Me.BtnUnlock.Name = "BtnUnlock"
        Me.BtnUnlock.Size = New System.Drawing.Size(99, 38)
        Me.BtnUnlock.TabIndex = 2
        Me.BtnUnlock.Text = "Unlock Folder"
        Me.ToolTip7.SetToolTip(Me.BtnUnlock, "Click this button to unlock a folder.")
        Me.BtnUnlock.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(743, 392)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Settings"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LinkLabel2)
        Me.GroupBox7.Controls.Add(Me.LinkLabel1)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.PictureBox2)
        Me.GroupBox7.Location = New System.Drawing.Point(337, 279)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(403, 110)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Copyright"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(200, 58)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(55, 17)
        Me.LinkLabel2.TabIndex = 3
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Support"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(141, 58)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(55, 17)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Website"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(141, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(196, 17)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Copyright Sample Vendor © 2017"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.logo_2
        Me.PictureBox2.Location = New System.Drawing.Point(71, 23)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox1)
        Me.GroupBox6.Location = New System.Drawing.Point(337, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(403, 270)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "License Agreement"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(6, 24)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(391, 240)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button5)
        Me.GroupBox5.Controls.Add(Me.ComboBox1)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 279)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(328, 110)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Select theme"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(240, 56)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 30)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "Apply"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Default", "White", "Black", "Yellow", "Red", "Blue", "Green", "Purple"})
        Me.ComboBox1.Location = New System.Drawing.Point(14, 25)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(301, 25)
        Me.ComboBox1.TabIndex = 5
        Me.ComboBox1.Text = "Select Color"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox3)
        Me.GroupBox4.Controls.Add(Me.CheckBox2)
        Me.GroupBox4.Controls.Add(Me.CheckBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 138)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(328, 135)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "General Settings"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(9, 84)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(209, 21)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Send anonymous crash reports"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(9, 57)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(253, 21)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Check for updates on program startup"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(9, 30)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(166, 21)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Run at Windows startup"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.btnSave)
        Me.GroupBox3.Controls.Add(Me.txtTripleDES_Password)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(328, 129)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "TripleDES"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(182, 76)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(67, 28)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "Change"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(255, 76)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(67, 28)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'txtTripleDES_Password
        '
        Me.txtTripleDES_Password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTripleDES_Password.Location = New System.Drawing.Point(9, 45)
        Me.txtTripleDES_Password.Name = "txtTripleDES_Password"
        Me.txtTripleDES_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtTripleDES_Password.Size = New System.Drawing.Size(313, 25)
        Me.txtTripleDES_Password.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(321, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Password Protect (Access the tab with password only)"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Hint"
        '
        'ToolTip2
        '
        Me.ToolTip2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip2.ToolTipTitle = "Hint"
        '
        'ToolTip3
        '
        Me.ToolTip3.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip3.ToolTipTitle = "Hint"
        '
        'ToolTip4
        '
        Me.ToolTip4.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip4.ToolTipTitle = "Hint"
        '
        'ToolTip5
        '
        Me.ToolTip5.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip5.ToolTipTitle = "Hint"
        '
        'ToolTip6
        '
        Me.ToolTip6.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip6.ToolTipTitle = "Hint"
        '
        'ToolTip7
        '
        Me.ToolTip7.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip7.ToolTipTitle = "Hint"
        '
        'ToolTip8
        '
        Me.ToolTip8.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip8.ToolTipTitle = "Hint"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(777, 536)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kryptos - Version 1.04"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btnBrosweEncrypt As Button
    Friend WithEvents txtBroswe As TextBox
    Friend WithEvents txtPasswordEncrypt As TextBox
    Friend WithEvents txtConfirmEncrypt As TextBox
    Friend WithEvents btnEncrypt As Button
    Friend WithEvents btnDecrypt As Button
    Friend WithEvents txtConfirmDecrypt As TextBox
    Friend WithEvents txtPasswordDecrypt As TextBox
    Friend WithEvents btnBrosweDecrypt As Button
    Friend WithEvents txtBrosweDecrypt As TextBox
    Friend WithEvents btnChangeEncrypt As Button
    Friend WithEvents txtDestinationEncrypt As TextBox
    Friend WithEvents btnChangeDecrypt As Button
    Friend WithEvents txtDestinationDecrypt As TextBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents CPUCores As TextBox
    Friend WithEvents txtIdent As TextBox
    Friend WithEvents txtVendor As TextBox
    Friend WithEvents txtCPUMHz As TextBox
    Friend WithEvents txtCPUM As TextBox
    Friend WithEvents txtbit As TextBox
    Friend WithEvents txtLanguage As TextBox
    Friend WithEvents txtPlatform As TextBox
    Friend WithEvents txtOSVersion As TextBox
    Friend WithEvents txtOS As TextBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TripleDESDecryption As TextBox
    Friend WithEvents TripleDESEncryption As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents TripleDESPath As TextBox
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents pb As ProgressBar
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents txtTripleDES_Password As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents btnSave As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents OpenFileDialog2 As OpenFileDialog
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Button5 As Button
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents ToolTip2 As ToolTip
    Friend WithEvents ToolTip3 As ToolTip
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents ToolTip5 As ToolTip
    Friend WithEvents ToolTip6 As ToolTip
    Friend WithEvents ToolTip4 As ToolTip
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TxtBrowse As TextBox
    Friend WithEvents BtnUnlock As Button
    Friend WithEvents BtnLock As Button
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents FolderBrowserDialog2 As FolderBrowserDialog
    Friend WithEvents Panel9 As Panel
    Friend WithEvents ToolTip8 As ToolTip
    Friend WithEvents ToolTip7 As ToolTip
End Class
