<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hauptform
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Resultbutton = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxRund1 = New System.Windows.Forms.CheckBox()
        Me.RBGripp1 = New System.Windows.Forms.RadioButton()
        Me.RBKonvSpg1 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DmLabel1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DmLabel2 = New System.Windows.Forms.Label()
        Me.CheckBoxRund2 = New System.Windows.Forms.CheckBox()
        Me.RBGripp2 = New System.Windows.Forms.RadioButton()
        Me.RBKonvSpg2 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxAdapterB = New System.Windows.Forms.CheckBox()
        Me.CheckBoxStufenB = New System.Windows.Forms.CheckBox()
        Me.CheckBoxTraegerB = New System.Windows.Forms.CheckBox()
        Me.ButtonPrevious = New System.Windows.Forms.Button()
        Me.ButtonNext = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblSWEinstellung = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.LblFix2 = New System.Windows.Forms.Label()
        Me.LblFix1 = New System.Windows.Forms.Label()
        Me.LblMobil2 = New System.Windows.Forms.Label()
        Me.LblMobil1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.EinstellDot = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BerechnungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeueBerechnungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeAnzeigenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IxrirexHomepageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(49, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Duo Plus 125"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(49, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(201, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Spannweitenberechnung"
        '
        'Resultbutton
        '
        Me.Resultbutton.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Resultbutton.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resultbutton.ForeColor = System.Drawing.Color.Black
        Me.Resultbutton.Location = New System.Drawing.Point(419, 349)
        Me.Resultbutton.Name = "Resultbutton"
        Me.Resultbutton.Size = New System.Drawing.Size(139, 55)
        Me.Resultbutton.TabIndex = 11
        Me.Resultbutton.Text = "Spannweiten " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "berechnen"
        Me.Resultbutton.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CheckBoxRund1)
        Me.GroupBox1.Controls.Add(Me.RBGripp1)
        Me.GroupBox1.Controls.Add(Me.RBKonvSpg1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.DmLabel1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(56, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(500, 90)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Werkstück A"
        '
        'CheckBoxRund1
        '
        Me.CheckBoxRund1.AutoSize = True
        Me.CheckBoxRund1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxRund1.Location = New System.Drawing.Point(396, 30)
        Me.CheckBoxRund1.Name = "CheckBoxRund1"
        Me.CheckBoxRund1.Size = New System.Drawing.Size(90, 44)
        Me.CheckBoxRund1.TabIndex = 4
        Me.CheckBoxRund1.Text = "rundes " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Werkstück"
        Me.CheckBoxRund1.UseVisualStyleBackColor = True
        '
        'RBGripp1
        '
        Me.RBGripp1.AutoSize = True
        Me.RBGripp1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBGripp1.Location = New System.Drawing.Point(208, 57)
        Me.RBGripp1.Name = "RBGripp1"
        Me.RBGripp1.Size = New System.Drawing.Size(171, 24)
        Me.RBGripp1.TabIndex = 3
        Me.RBGripp1.TabStop = True
        Me.RBGripp1.Text = "Rohteilspannung (Gripp)"
        Me.RBGripp1.UseVisualStyleBackColor = True
        '
        'RBKonvSpg1
        '
        Me.RBKonvSpg1.AutoSize = True
        Me.RBKonvSpg1.Checked = True
        Me.RBKonvSpg1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBKonvSpg1.Location = New System.Drawing.Point(208, 24)
        Me.RBKonvSpg1.Name = "RBKonvSpg1"
        Me.RBKonvSpg1.Size = New System.Drawing.Size(178, 24)
        Me.RBKonvSpg1.TabIndex = 2
        Me.RBKonvSpg1.TabStop = True
        Me.RBKonvSpg1.Text = "konventionelle Spannung"
        Me.RBKonvSpg1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(158, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 23)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "mm"
        '
        'DmLabel1
        '
        Me.DmLabel1.AutoSize = True
        Me.DmLabel1.BackColor = System.Drawing.Color.Transparent
        Me.DmLabel1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DmLabel1.Location = New System.Drawing.Point(24, 40)
        Me.DmLabel1.Name = "DmLabel1"
        Me.DmLabel1.Size = New System.Drawing.Size(26, 24)
        Me.DmLabel1.TabIndex = 4
        Me.DmLabel1.Text = "Ø"
        Me.DmLabel1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(53, 37)
        Me.TextBox1.MaxLength = 6
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(99, 29)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.DmLabel2)
        Me.GroupBox2.Controls.Add(Me.CheckBoxRund2)
        Me.GroupBox2.Controls.Add(Me.RBGripp2)
        Me.GroupBox2.Controls.Add(Me.RBKonvSpg2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(56, 205)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(500, 90)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Werkstück B"
        '
        'DmLabel2
        '
        Me.DmLabel2.AutoSize = True
        Me.DmLabel2.BackColor = System.Drawing.Color.Transparent
        Me.DmLabel2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DmLabel2.Location = New System.Drawing.Point(24, 42)
        Me.DmLabel2.Name = "DmLabel2"
        Me.DmLabel2.Size = New System.Drawing.Size(26, 24)
        Me.DmLabel2.TabIndex = 8
        Me.DmLabel2.Text = "Ø"
        Me.DmLabel2.Visible = False
        '
        'CheckBoxRund2
        '
        Me.CheckBoxRund2.AutoSize = True
        Me.CheckBoxRund2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxRund2.Location = New System.Drawing.Point(396, 31)
        Me.CheckBoxRund2.Name = "CheckBoxRund2"
        Me.CheckBoxRund2.Size = New System.Drawing.Size(90, 44)
        Me.CheckBoxRund2.TabIndex = 7
        Me.CheckBoxRund2.Text = "rundes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Werkstück"
        Me.CheckBoxRund2.UseVisualStyleBackColor = True
        '
        'RBGripp2
        '
        Me.RBGripp2.AutoSize = True
        Me.RBGripp2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBGripp2.Location = New System.Drawing.Point(208, 57)
        Me.RBGripp2.Name = "RBGripp2"
        Me.RBGripp2.Size = New System.Drawing.Size(171, 24)
        Me.RBGripp2.TabIndex = 6
        Me.RBGripp2.TabStop = True
        Me.RBGripp2.Text = "Rohteilspannung (Gripp)"
        Me.RBGripp2.UseVisualStyleBackColor = True
        '
        'RBKonvSpg2
        '
        Me.RBKonvSpg2.AutoSize = True
        Me.RBKonvSpg2.Checked = True
        Me.RBKonvSpg2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBKonvSpg2.Location = New System.Drawing.Point(208, 23)
        Me.RBKonvSpg2.Name = "RBKonvSpg2"
        Me.RBKonvSpg2.Size = New System.Drawing.Size(178, 24)
        Me.RBKonvSpg2.TabIndex = 5
        Me.RBKonvSpg2.TabStop = True
        Me.RBKonvSpg2.Text = "konventionelle Spannung"
        Me.RBKonvSpg2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(157, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 23)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "mm"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(53, 37)
        Me.TextBox2.MaxLength = 6
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(99, 29)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.CheckBoxAdapterB)
        Me.GroupBox3.Controls.Add(Me.CheckBoxStufenB)
        Me.GroupBox3.Controls.Add(Me.CheckBoxTraegerB)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(56, 303)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(346, 134)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "vorhandene Backen"
        '
        'CheckBoxAdapterB
        '
        Me.CheckBoxAdapterB.AutoSize = True
        Me.CheckBoxAdapterB.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxAdapterB.Location = New System.Drawing.Point(25, 94)
        Me.CheckBoxAdapterB.Name = "CheckBoxAdapterB"
        Me.CheckBoxAdapterB.Size = New System.Drawing.Size(119, 24)
        Me.CheckBoxAdapterB.TabIndex = 10
        Me.CheckBoxAdapterB.Text = "Adapterbacken"
        Me.CheckBoxAdapterB.UseVisualStyleBackColor = True
        '
        'CheckBoxStufenB
        '
        Me.CheckBoxStufenB.AutoSize = True
        Me.CheckBoxStufenB.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxStufenB.Location = New System.Drawing.Point(25, 62)
        Me.CheckBoxStufenB.Name = "CheckBoxStufenB"
        Me.CheckBoxStufenB.Size = New System.Drawing.Size(109, 24)
        Me.CheckBoxStufenB.TabIndex = 9
        Me.CheckBoxStufenB.Text = "Stufenbacken"
        Me.CheckBoxStufenB.UseVisualStyleBackColor = True
        '
        'CheckBoxTraegerB
        '
        Me.CheckBoxTraegerB.AutoSize = True
        Me.CheckBoxTraegerB.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxTraegerB.Location = New System.Drawing.Point(25, 31)
        Me.CheckBoxTraegerB.Name = "CheckBoxTraegerB"
        Me.CheckBoxTraegerB.Size = New System.Drawing.Size(245, 24)
        Me.CheckBoxTraegerB.TabIndex = 8
        Me.CheckBoxTraegerB.Text = "Trägerbacken mit Universal-Grippset"
        Me.CheckBoxTraegerB.UseVisualStyleBackColor = True
        '
        'ButtonPrevious
        '
        Me.ButtonPrevious.BackColor = System.Drawing.Color.LightGray
        Me.ButtonPrevious.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrevious.Location = New System.Drawing.Point(76, 489)
        Me.ButtonPrevious.Name = "ButtonPrevious"
        Me.ButtonPrevious.Size = New System.Drawing.Size(83, 29)
        Me.ButtonPrevious.TabIndex = 12
        Me.ButtonPrevious.Text = "vorherige"
        Me.ButtonPrevious.UseVisualStyleBackColor = False
        Me.ButtonPrevious.Visible = False
        '
        'ButtonNext
        '
        Me.ButtonNext.BackColor = System.Drawing.Color.LightGray
        Me.ButtonNext.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNext.Location = New System.Drawing.Point(452, 490)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.Size = New System.Drawing.Size(84, 29)
        Me.ButtonNext.TabIndex = 13
        Me.ButtonNext.Text = "nächste"
        Me.ButtonNext.UseVisualStyleBackColor = False
        Me.ButtonNext.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(341, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 20)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Werkstück B"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(176, 490)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(170, 23)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Einspannmöglichkeit"
        Me.Label8.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(350, 490)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 23)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "1"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(378, 490)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 23)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "von"
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(424, 490)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 23)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "2"
        Me.Label11.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.LblSWEinstellung)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.LblFix2)
        Me.Panel1.Controls.Add(Me.LblFix1)
        Me.Panel1.Controls.Add(Me.LblMobil2)
        Me.Panel1.Controls.Add(Me.LblMobil1)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(54, 93)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(512, 391)
        Me.Panel1.TabIndex = 13
        Me.Panel1.Visible = False
        '
        'LblSWEinstellung
        '
        Me.LblSWEinstellung.AutoSize = True
        Me.LblSWEinstellung.BackColor = System.Drawing.Color.Transparent
        Me.LblSWEinstellung.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSWEinstellung.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblSWEinstellung.Location = New System.Drawing.Point(309, 338)
        Me.LblSWEinstellung.Name = "LblSWEinstellung"
        Me.LblSWEinstellung.Size = New System.Drawing.Size(19, 23)
        Me.LblSWEinstellung.TabIndex = 17
        Me.LblSWEinstellung.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(43, 341)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(250, 20)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Spannweitenverstellung einzustellen auf:"
        '
        'LblFix2
        '
        Me.LblFix2.AutoSize = True
        Me.LblFix2.BackColor = System.Drawing.Color.Transparent
        Me.LblFix2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFix2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblFix2.Location = New System.Drawing.Point(341, 58)
        Me.LblFix2.Name = "LblFix2"
        Me.LblFix2.Size = New System.Drawing.Size(43, 16)
        Me.LblFix2.TabIndex = 15
        Me.LblFix2.Text = "LblFix2"
        '
        'LblFix1
        '
        Me.LblFix1.AutoSize = True
        Me.LblFix1.BackColor = System.Drawing.Color.Transparent
        Me.LblFix1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFix1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblFix1.Location = New System.Drawing.Point(30, 58)
        Me.LblFix1.Name = "LblFix1"
        Me.LblFix1.Size = New System.Drawing.Size(43, 16)
        Me.LblFix1.TabIndex = 14
        Me.LblFix1.Text = "LblFix1"
        '
        'LblMobil2
        '
        Me.LblMobil2.AutoSize = True
        Me.LblMobil2.BackColor = System.Drawing.Color.Transparent
        Me.LblMobil2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMobil2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblMobil2.Location = New System.Drawing.Point(341, 42)
        Me.LblMobil2.Name = "LblMobil2"
        Me.LblMobil2.Size = New System.Drawing.Size(53, 16)
        Me.LblMobil2.TabIndex = 13
        Me.LblMobil2.Text = "LblMobil2"
        '
        'LblMobil1
        '
        Me.LblMobil1.AutoSize = True
        Me.LblMobil1.BackColor = System.Drawing.Color.Transparent
        Me.LblMobil1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMobil1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblMobil1.Location = New System.Drawing.Point(30, 42)
        Me.LblMobil1.Name = "LblMobil1"
        Me.LblMobil1.Size = New System.Drawing.Size(53, 16)
        Me.LblMobil1.TabIndex = 12
        Me.LblMobil1.Text = "LblMobil1"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(341, 1)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 23)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Station 2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(30, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 23)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Station 1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(30, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 20)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Werkstück A"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.EinstellDot})
        Me.ShapeContainer1.Size = New System.Drawing.Size(512, 391)
        Me.ShapeContainer1.TabIndex = 18
        Me.ShapeContainer1.TabStop = False
        '
        'EinstellDot
        '
        Me.EinstellDot.BackColor = System.Drawing.Color.Red
        Me.EinstellDot.BorderColor = System.Drawing.Color.Red
        Me.EinstellDot.FillColor = System.Drawing.Color.Red
        Me.EinstellDot.FillGradientColor = System.Drawing.Color.Red
        Me.EinstellDot.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.EinstellDot.Location = New System.Drawing.Point(410, 360)
        Me.EinstellDot.Name = "EinstellDot"
        Me.EinstellDot.SelectionColor = System.Drawing.Color.Red
        Me.EinstellDot.Size = New System.Drawing.Size(8, 8)
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.einstellschraubetumb
        Me.PictureBox2.Image = My.Resources.Resources.einstellschraubetumb
        Me.PictureBox2.InitialImage = My.Resources.Resources.einstellschraubetumb
        Me.PictureBox2.Location = New System.Drawing.Point(370, 320)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(72, 65)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.InitialImage = My.Resources.Resources.duoplus125
        Me.PictureBox1.Location = New System.Drawing.Point(28, 77)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(444, 244)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BerechnungToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(594, 24)
        Me.MenuStrip1.TabIndex = 15
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'BerechnungToolStripMenuItem
        '
        Me.BerechnungToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeueBerechnungToolStripMenuItem, Me.DruckenToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.BerechnungToolStripMenuItem.Name = "BerechnungToolStripMenuItem"
        Me.BerechnungToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.BerechnungToolStripMenuItem.Text = "Menü"
        '
        'NeueBerechnungToolStripMenuItem
        '
        Me.NeueBerechnungToolStripMenuItem.Name = "NeueBerechnungToolStripMenuItem"
        Me.NeueBerechnungToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.NeueBerechnungToolStripMenuItem.Text = "Neu"
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.DruckenToolStripMenuItem.Text = "Drucken"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HilfeAnzeigenToolStripMenuItem, Me.InfoToolStripMenuItem, Me.IxrirexHomepageToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'HilfeAnzeigenToolStripMenuItem
        '
        Me.HilfeAnzeigenToolStripMenuItem.Name = "HilfeAnzeigenToolStripMenuItem"
        Me.HilfeAnzeigenToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.HilfeAnzeigenToolStripMenuItem.Text = "Hilfe anzeigen"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'IxrirexHomepageToolStripMenuItem
        '
        Me.IxrirexHomepageToolStripMenuItem.Name = "IxrirexHomepageToolStripMenuItem"
        Me.IxrirexHomepageToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.IxrirexHomepageToolStripMenuItem.Text = "Ixrirex-Homepage"
        '
        'ToolTip1
        '
        '
        'Hauptform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.Deckblatt
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(594, 528)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonNext)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonPrevious)
        Me.Controls.Add(Me.Resultbutton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox3)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Hauptform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixrirex Duo Plus 125 - Spannweitenrechner"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Resultbutton As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxRund1 As System.Windows.Forms.CheckBox
    Friend WithEvents RBGripp1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBKonvSpg1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DmLabel1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxRund2 As System.Windows.Forms.CheckBox
    Friend WithEvents RBGripp2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBKonvSpg2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxAdapterB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxStufenB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTraegerB As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonPrevious As System.Windows.Forms.Button
    Friend WithEvents ButtonNext As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblSWEinstellung As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LblFix2 As System.Windows.Forms.Label
    Friend WithEvents LblFix1 As System.Windows.Forms.Label
    Friend WithEvents LblMobil2 As System.Windows.Forms.Label
    Friend WithEvents LblMobil1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents EinstellDot As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents DmLabel2 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BerechnungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeueBerechnungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeAnzeigenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IxrirexHomepageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
