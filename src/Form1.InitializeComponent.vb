Partial Public Class Form1

#Region " Code généré par le Concepteur Windows Form "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.choix = New System.Windows.Forms.PictureBox
        Me.p1 = New System.Windows.Forms.PictureBox
        Me.p2 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.prixvalid = New System.Windows.Forms.Label
        Me.prixvrai = New System.Windows.Forms.Label
        Me.kgvrai = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.vue = New System.Windows.Forms.PictureBox
        Me.tubcir = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.tcir4 = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.tcir3 = New System.Windows.Forms.NumericUpDown
        Me.tcir2 = New System.Windows.Forms.NumericUpDown
        Me.tcir1 = New System.Windows.Forms.NumericUpDown
        Me.cerbox = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.cir3 = New System.Windows.Forms.NumericUpDown
        Me.cir2 = New System.Windows.Forms.NumericUpDown
        Me.cir1 = New System.Windows.Forms.NumericUpDown
        Me.recbox = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Nrec = New System.Windows.Forms.NumericUpDown
        Me.rec3 = New System.Windows.Forms.NumericUpDown
        Me.rec2 = New System.Windows.Forms.NumericUpDown
        Me.rec1 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.hexBox = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.hex3 = New System.Windows.Forms.NumericUpDown
        Me.hex2 = New System.Windows.Forms.NumericUpDown
        Me.hex1 = New System.Windows.Forms.NumericUpDown
        Me.tubhex = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.thex4 = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.thex3 = New System.Windows.Forms.NumericUpDown
        Me.thex2 = New System.Windows.Forms.NumericUpDown
        Me.thex1 = New System.Windows.Forms.NumericUpDown
        Me.tubrec = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.trec4 = New System.Windows.Forms.NumericUpDown
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.trec3 = New System.Windows.Forms.NumericUpDown
        Me.trec5 = New System.Windows.Forms.NumericUpDown
        Me.trec2 = New System.Windows.Forms.NumericUpDown
        Me.trec1 = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.I1 = New System.Windows.Forms.PictureBox
        Me.I2 = New System.Windows.Forms.PictureBox
        Me.I3 = New System.Windows.Forms.PictureBox
        Me.I4 = New System.Windows.Forms.PictureBox
        Me.I5 = New System.Windows.Forms.PictureBox
        Me.I6 = New System.Windows.Forms.PictureBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.MatiereBox = New System.Windows.Forms.ComboBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.l2 = New System.Windows.Forms.ListBox
        Me.l3 = New System.Windows.Forms.ListBox
        Me.l1 = New System.Windows.Forms.ListBox
        Me.l4 = New System.Windows.Forms.ListBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.longueurmat = New System.Windows.Forms.Label
        Me.labeltype = New System.Windows.Forms.Label
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.list1 = New System.Windows.Forms.ListBox
        Me.list2 = New System.Windows.Forms.ListBox
        Me.Printdevis = New System.Drawing.Printing.PrintDocument
        Me.PrintPreview3 = New System.Windows.Forms.PrintPreviewDialog
        Me.Printcommat = New System.Drawing.Printing.PrintDocument
        Me.Panel1.SuspendLayout()
        Me.tubcir.SuspendLayout()
        CType(Me.tcir4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tcir3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tcir2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tcir1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cerbox.SuspendLayout()
        CType(Me.cir3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cir2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cir1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.recbox.SuspendLayout()
        CType(Me.Nrec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rec3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rec1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hexBox.SuspendLayout()
        CType(Me.hex3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hex2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hex1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tubhex.SuspendLayout()
        CType(Me.thex4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thex3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thex2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.thex1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tubrec.SuspendLayout()
        CType(Me.trec4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trec3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trec5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trec2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trec1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'choix
        '
        Me.choix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.choix.Image = CType(resources.GetObject("choix.Image"), System.Drawing.Image)
        Me.choix.Location = New System.Drawing.Point(24, 48)
        Me.choix.Name = "choix"
        Me.choix.Size = New System.Drawing.Size(286, 106)
        Me.choix.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.choix.TabIndex = 0
        Me.choix.TabStop = False
        '
        'p1
        '
        Me.p1.Image = CType(resources.GetObject("p1.Image"), System.Drawing.Image)
        Me.p1.Location = New System.Drawing.Point(0, 8)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(80, 40)
        Me.p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p1.TabIndex = 1
        Me.p1.TabStop = False
        Me.p1.Visible = False
        '
        'p2
        '
        Me.p2.Image = CType(resources.GetObject("p2.Image"), System.Drawing.Image)
        Me.p2.Location = New System.Drawing.Point(0, 56)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(80, 40)
        Me.p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p2.TabIndex = 2
        Me.p2.TabStop = False
        Me.p2.Visible = False
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(24, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Profils creux"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.prixvalid)
        Me.Panel1.Controls.Add(Me.prixvrai)
        Me.Panel1.Controls.Add(Me.kgvrai)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.vue)
        Me.Panel1.Controls.Add(Me.tubcir)
        Me.Panel1.Controls.Add(Me.cerbox)
        Me.Panel1.Controls.Add(Me.recbox)
        Me.Panel1.Controls.Add(Me.hexBox)
        Me.Panel1.Controls.Add(Me.tubhex)
        Me.Panel1.Controls.Add(Me.tubrec)
        Me.Panel1.Location = New System.Drawing.Point(8, 168)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 224)
        Me.Panel1.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(232, 88)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 16)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "0"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prixvalid
        '
        Me.prixvalid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.prixvalid.Location = New System.Drawing.Point(248, 176)
        Me.prixvalid.Name = "prixvalid"
        Me.prixvalid.Size = New System.Drawing.Size(112, 24)
        Me.prixvalid.TabIndex = 19
        Me.prixvalid.Visible = False
        '
        'prixvrai
        '
        Me.prixvrai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.prixvrai.Location = New System.Drawing.Point(264, 144)
        Me.prixvrai.Name = "prixvrai"
        Me.prixvrai.Size = New System.Drawing.Size(112, 24)
        Me.prixvrai.TabIndex = 18
        Me.prixvrai.Visible = False
        '
        'kgvrai
        '
        Me.kgvrai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kgvrai.Location = New System.Drawing.Point(280, 112)
        Me.kgvrai.Name = "kgvrai"
        Me.kgvrai.Size = New System.Drawing.Size(112, 24)
        Me.kgvrai.TabIndex = 17
        Me.kgvrai.Visible = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(232, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "0 €"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(232, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "0 Kg"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(232, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 24)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "0 €"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.Blue
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.Location = New System.Drawing.Point(232, 176)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 40)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Valider"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'vue
        '
        Me.vue.Image = CType(resources.GetObject("vue.Image"), System.Drawing.Image)
        Me.vue.Location = New System.Drawing.Point(232, 0)
        Me.vue.Name = "vue"
        Me.vue.Size = New System.Drawing.Size(79, 84)
        Me.vue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.vue.TabIndex = 5
        Me.vue.TabStop = False
        '
        'tubcir
        '
        Me.tubcir.Controls.Add(Me.Label8)
        Me.tubcir.Controls.Add(Me.tcir4)
        Me.tubcir.Controls.Add(Me.Label9)
        Me.tubcir.Controls.Add(Me.PictureBox9)
        Me.tubcir.Controls.Add(Me.PictureBox10)
        Me.tubcir.Controls.Add(Me.tcir3)
        Me.tubcir.Controls.Add(Me.tcir2)
        Me.tubcir.Controls.Add(Me.tcir1)
        Me.tubcir.Location = New System.Drawing.Point(-8, 32)
        Me.tubcir.Name = "tubcir"
        Me.tubcir.Size = New System.Drawing.Size(216, 200)
        Me.tubcir.TabIndex = 13
        Me.tubcir.TabStop = False
        Me.tubcir.Text = "Tube circulaire"
        Me.tubcir.Visible = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(24, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 24)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Epaisseur :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tcir4
        '
        Me.tcir4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcir4.ForeColor = System.Drawing.Color.Blue
        Me.tcir4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tcir4.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.tcir4.Location = New System.Drawing.Point(104, 72)
        Me.tcir4.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.tcir4.Name = "tcir4"
        Me.tcir4.Size = New System.Drawing.Size(80, 20)
        Me.tcir4.TabIndex = 12
        Me.tcir4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tcir4.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(24, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 24)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "DIAMETRE :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(32, 104)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 10
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(40, 152)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(56, 40)
        Me.PictureBox10.TabIndex = 9
        Me.PictureBox10.TabStop = False
        '
        'tcir3
        '
        Me.tcir3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcir3.ForeColor = System.Drawing.Color.Black
        Me.tcir3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tcir3.Location = New System.Drawing.Point(104, 160)
        Me.tcir3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.tcir3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tcir3.Name = "tcir3"
        Me.tcir3.Size = New System.Drawing.Size(80, 20)
        Me.tcir3.TabIndex = 8
        Me.tcir3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tcir3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'tcir2
        '
        Me.tcir2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcir2.ForeColor = System.Drawing.Color.Blue
        Me.tcir2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tcir2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.tcir2.Location = New System.Drawing.Point(104, 112)
        Me.tcir2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.tcir2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tcir2.Name = "tcir2"
        Me.tcir2.Size = New System.Drawing.Size(80, 20)
        Me.tcir2.TabIndex = 6
        Me.tcir2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tcir2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'tcir1
        '
        Me.tcir1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcir1.ForeColor = System.Drawing.Color.Blue
        Me.tcir1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tcir1.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.tcir1.Location = New System.Drawing.Point(104, 32)
        Me.tcir1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.tcir1.Name = "tcir1"
        Me.tcir1.Size = New System.Drawing.Size(80, 20)
        Me.tcir1.TabIndex = 2
        Me.tcir1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tcir1.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'cerbox
        '
        Me.cerbox.Controls.Add(Me.Label4)
        Me.cerbox.Controls.Add(Me.PictureBox3)
        Me.cerbox.Controls.Add(Me.PictureBox4)
        Me.cerbox.Controls.Add(Me.cir3)
        Me.cerbox.Controls.Add(Me.cir2)
        Me.cerbox.Controls.Add(Me.cir1)
        Me.cerbox.Location = New System.Drawing.Point(24, 8)
        Me.cerbox.Name = "cerbox"
        Me.cerbox.Size = New System.Drawing.Size(216, 200)
        Me.cerbox.TabIndex = 10
        Me.cerbox.TabStop = False
        Me.cerbox.Text = "Section circulaire"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 24)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "DIAMETRE :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(32, 80)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 10
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(40, 152)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(56, 40)
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        '
        'cir3
        '
        Me.cir3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cir3.ForeColor = System.Drawing.Color.Black
        Me.cir3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cir3.Location = New System.Drawing.Point(104, 160)
        Me.cir3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.cir3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cir3.Name = "cir3"
        Me.cir3.Size = New System.Drawing.Size(80, 20)
        Me.cir3.TabIndex = 8
        Me.cir3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cir3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cir2
        '
        Me.cir2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cir2.ForeColor = System.Drawing.Color.Blue
        Me.cir2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cir2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.cir2.Location = New System.Drawing.Point(104, 96)
        Me.cir2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.cir2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cir2.Name = "cir2"
        Me.cir2.Size = New System.Drawing.Size(80, 20)
        Me.cir2.TabIndex = 6
        Me.cir2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cir2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cir1
        '
        Me.cir1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cir1.ForeColor = System.Drawing.Color.Blue
        Me.cir1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cir1.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.cir1.Location = New System.Drawing.Point(104, 32)
        Me.cir1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.cir1.Name = "cir1"
        Me.cir1.Size = New System.Drawing.Size(80, 20)
        Me.cir1.TabIndex = 2
        Me.cir1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cir1.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'recbox
        '
        Me.recbox.Controls.Add(Me.PictureBox2)
        Me.recbox.Controls.Add(Me.PictureBox1)
        Me.recbox.Controls.Add(Me.Nrec)
        Me.recbox.Controls.Add(Me.rec3)
        Me.recbox.Controls.Add(Me.rec2)
        Me.recbox.Controls.Add(Me.rec1)
        Me.recbox.Controls.Add(Me.Label1)
        Me.recbox.Location = New System.Drawing.Point(16, -8)
        Me.recbox.Name = "recbox"
        Me.recbox.Size = New System.Drawing.Size(216, 200)
        Me.recbox.TabIndex = 6
        Me.recbox.TabStop = False
        Me.recbox.Text = "Section rectangulaire"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(32, 80)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(40, 152)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(56, 40)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'Nrec
        '
        Me.Nrec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nrec.ForeColor = System.Drawing.Color.Black
        Me.Nrec.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Nrec.Location = New System.Drawing.Point(104, 160)
        Me.Nrec.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.Nrec.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Nrec.Name = "Nrec"
        Me.Nrec.Size = New System.Drawing.Size(80, 20)
        Me.Nrec.TabIndex = 8
        Me.Nrec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Nrec.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rec3
        '
        Me.rec3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rec3.ForeColor = System.Drawing.Color.Blue
        Me.rec3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rec3.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.rec3.Location = New System.Drawing.Point(104, 96)
        Me.rec3.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.rec3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.rec3.Name = "rec3"
        Me.rec3.Size = New System.Drawing.Size(80, 20)
        Me.rec3.TabIndex = 6
        Me.rec3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rec3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'rec2
        '
        Me.rec2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rec2.ForeColor = System.Drawing.Color.Blue
        Me.rec2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.rec2.Location = New System.Drawing.Point(128, 32)
        Me.rec2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.rec2.Name = "rec2"
        Me.rec2.Size = New System.Drawing.Size(80, 20)
        Me.rec2.TabIndex = 3
        Me.rec2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rec2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'rec1
        '
        Me.rec1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rec1.ForeColor = System.Drawing.Color.Blue
        Me.rec1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rec1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.rec1.Location = New System.Drawing.Point(16, 32)
        Me.rec1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.rec1.Name = "rec1"
        Me.rec1.Size = New System.Drawing.Size(80, 20)
        Me.rec1.TabIndex = 2
        Me.rec1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rec1.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.rec1.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(96, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "X"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hexBox
        '
        Me.hexBox.Controls.Add(Me.Label5)
        Me.hexBox.Controls.Add(Me.PictureBox5)
        Me.hexBox.Controls.Add(Me.PictureBox6)
        Me.hexBox.Controls.Add(Me.hex3)
        Me.hexBox.Controls.Add(Me.hex2)
        Me.hexBox.Controls.Add(Me.hex1)
        Me.hexBox.Location = New System.Drawing.Point(24, 24)
        Me.hexBox.Name = "hexBox"
        Me.hexBox.Size = New System.Drawing.Size(216, 200)
        Me.hexBox.TabIndex = 11
        Me.hexBox.TabStop = False
        Me.hexBox.Text = "Section hexagonale"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(24, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 24)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Sur Plat :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(32, 80)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 10
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(40, 152)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(56, 40)
        Me.PictureBox6.TabIndex = 9
        Me.PictureBox6.TabStop = False
        '
        'hex3
        '
        Me.hex3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hex3.ForeColor = System.Drawing.Color.Black
        Me.hex3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.hex3.Location = New System.Drawing.Point(104, 160)
        Me.hex3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.hex3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.hex3.Name = "hex3"
        Me.hex3.Size = New System.Drawing.Size(80, 20)
        Me.hex3.TabIndex = 8
        Me.hex3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hex3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'hex2
        '
        Me.hex2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hex2.ForeColor = System.Drawing.Color.Blue
        Me.hex2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.hex2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.hex2.Location = New System.Drawing.Point(104, 96)
        Me.hex2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.hex2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.hex2.Name = "hex2"
        Me.hex2.Size = New System.Drawing.Size(80, 20)
        Me.hex2.TabIndex = 6
        Me.hex2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hex2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'hex1
        '
        Me.hex1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hex1.ForeColor = System.Drawing.Color.Blue
        Me.hex1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.hex1.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.hex1.Location = New System.Drawing.Point(104, 32)
        Me.hex1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.hex1.Name = "hex1"
        Me.hex1.Size = New System.Drawing.Size(80, 20)
        Me.hex1.TabIndex = 2
        Me.hex1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hex1.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'tubhex
        '
        Me.tubhex.Controls.Add(Me.Label7)
        Me.tubhex.Controls.Add(Me.thex4)
        Me.tubhex.Controls.Add(Me.Label6)
        Me.tubhex.Controls.Add(Me.PictureBox7)
        Me.tubhex.Controls.Add(Me.PictureBox8)
        Me.tubhex.Controls.Add(Me.thex3)
        Me.tubhex.Controls.Add(Me.thex2)
        Me.tubhex.Controls.Add(Me.thex1)
        Me.tubhex.Location = New System.Drawing.Point(8, 8)
        Me.tubhex.Name = "tubhex"
        Me.tubhex.Size = New System.Drawing.Size(216, 200)
        Me.tubhex.TabIndex = 12
        Me.tubhex.TabStop = False
        Me.tubhex.Text = "Tube hexagonal"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(24, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 24)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Epaisseur :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'thex4
        '
        Me.thex4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thex4.ForeColor = System.Drawing.Color.Blue
        Me.thex4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.thex4.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.thex4.Location = New System.Drawing.Point(104, 72)
        Me.thex4.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.thex4.Name = "thex4"
        Me.thex4.Size = New System.Drawing.Size(80, 20)
        Me.thex4.TabIndex = 12
        Me.thex4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.thex4.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(24, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 24)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Sur Plat :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(32, 104)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 10
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(40, 152)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(56, 40)
        Me.PictureBox8.TabIndex = 9
        Me.PictureBox8.TabStop = False
        '
        'thex3
        '
        Me.thex3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thex3.ForeColor = System.Drawing.Color.Black
        Me.thex3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.thex3.Location = New System.Drawing.Point(104, 160)
        Me.thex3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.thex3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.thex3.Name = "thex3"
        Me.thex3.Size = New System.Drawing.Size(80, 20)
        Me.thex3.TabIndex = 8
        Me.thex3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.thex3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'thex2
        '
        Me.thex2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thex2.ForeColor = System.Drawing.Color.Blue
        Me.thex2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.thex2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.thex2.Location = New System.Drawing.Point(104, 112)
        Me.thex2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.thex2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.thex2.Name = "thex2"
        Me.thex2.Size = New System.Drawing.Size(80, 20)
        Me.thex2.TabIndex = 6
        Me.thex2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.thex2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'thex1
        '
        Me.thex1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.thex1.ForeColor = System.Drawing.Color.Blue
        Me.thex1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.thex1.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.thex1.Location = New System.Drawing.Point(104, 32)
        Me.thex1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.thex1.Name = "thex1"
        Me.thex1.Size = New System.Drawing.Size(80, 20)
        Me.thex1.TabIndex = 2
        Me.thex1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.thex1.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'tubrec
        '
        Me.tubrec.Controls.Add(Me.Label11)
        Me.tubrec.Controls.Add(Me.trec4)
        Me.tubrec.Controls.Add(Me.PictureBox11)
        Me.tubrec.Controls.Add(Me.PictureBox12)
        Me.tubrec.Controls.Add(Me.trec3)
        Me.tubrec.Controls.Add(Me.trec5)
        Me.tubrec.Controls.Add(Me.trec2)
        Me.tubrec.Controls.Add(Me.trec1)
        Me.tubrec.Controls.Add(Me.Label10)
        Me.tubrec.Location = New System.Drawing.Point(16, 8)
        Me.tubrec.Name = "tubrec"
        Me.tubrec.Size = New System.Drawing.Size(216, 200)
        Me.tubrec.TabIndex = 14
        Me.tubrec.TabStop = False
        Me.tubrec.Text = "Tube rectangulaire"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(24, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 24)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Epaisseur :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'trec4
        '
        Me.trec4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trec4.ForeColor = System.Drawing.Color.Blue
        Me.trec4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.trec4.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.trec4.Location = New System.Drawing.Point(104, 72)
        Me.trec4.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.trec4.Name = "trec4"
        Me.trec4.Size = New System.Drawing.Size(80, 20)
        Me.trec4.TabIndex = 14
        Me.trec4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.trec4.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(32, 104)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(56, 48)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 10
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(40, 152)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(56, 40)
        Me.PictureBox12.TabIndex = 9
        Me.PictureBox12.TabStop = False
        '
        'trec3
        '
        Me.trec3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trec3.ForeColor = System.Drawing.Color.Black
        Me.trec3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.trec3.Location = New System.Drawing.Point(104, 160)
        Me.trec3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.trec3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trec3.Name = "trec3"
        Me.trec3.Size = New System.Drawing.Size(80, 20)
        Me.trec3.TabIndex = 8
        Me.trec3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.trec3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'trec5
        '
        Me.trec5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trec5.ForeColor = System.Drawing.Color.Blue
        Me.trec5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.trec5.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.trec5.Location = New System.Drawing.Point(104, 112)
        Me.trec5.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.trec5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trec5.Name = "trec5"
        Me.trec5.Size = New System.Drawing.Size(80, 20)
        Me.trec5.TabIndex = 6
        Me.trec5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.trec5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'trec2
        '
        Me.trec2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trec2.ForeColor = System.Drawing.Color.Blue
        Me.trec2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.trec2.Location = New System.Drawing.Point(128, 32)
        Me.trec2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.trec2.Name = "trec2"
        Me.trec2.Size = New System.Drawing.Size(80, 20)
        Me.trec2.TabIndex = 3
        Me.trec2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.trec2.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'trec1
        '
        Me.trec1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trec1.ForeColor = System.Drawing.Color.Blue
        Me.trec1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.trec1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.trec1.Location = New System.Drawing.Point(16, 32)
        Me.trec1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.trec1.Name = "trec1"
        Me.trec1.Size = New System.Drawing.Size(80, 20)
        Me.trec1.TabIndex = 2
        Me.trec1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.trec1.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        Me.trec1.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(96, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 32)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "X"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'I1
        '
        Me.I1.Image = CType(resources.GetObject("I1.Image"), System.Drawing.Image)
        Me.I1.Location = New System.Drawing.Point(344, 144)
        Me.I1.Name = "I1"
        Me.I1.Size = New System.Drawing.Size(32, 32)
        Me.I1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.I1.TabIndex = 6
        Me.I1.TabStop = False
        Me.I1.Visible = False
        '
        'I2
        '
        Me.I2.Image = CType(resources.GetObject("I2.Image"), System.Drawing.Image)
        Me.I2.Location = New System.Drawing.Point(360, 168)
        Me.I2.Name = "I2"
        Me.I2.Size = New System.Drawing.Size(32, 32)
        Me.I2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.I2.TabIndex = 7
        Me.I2.TabStop = False
        Me.I2.Visible = False
        '
        'I3
        '
        Me.I3.Image = CType(resources.GetObject("I3.Image"), System.Drawing.Image)
        Me.I3.Location = New System.Drawing.Point(352, 152)
        Me.I3.Name = "I3"
        Me.I3.Size = New System.Drawing.Size(32, 32)
        Me.I3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.I3.TabIndex = 8
        Me.I3.TabStop = False
        Me.I3.Visible = False
        '
        'I4
        '
        Me.I4.Image = CType(resources.GetObject("I4.Image"), System.Drawing.Image)
        Me.I4.Location = New System.Drawing.Point(352, 152)
        Me.I4.Name = "I4"
        Me.I4.Size = New System.Drawing.Size(32, 32)
        Me.I4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.I4.TabIndex = 9
        Me.I4.TabStop = False
        Me.I4.Visible = False
        '
        'I5
        '
        Me.I5.Image = CType(resources.GetObject("I5.Image"), System.Drawing.Image)
        Me.I5.Location = New System.Drawing.Point(360, 160)
        Me.I5.Name = "I5"
        Me.I5.Size = New System.Drawing.Size(32, 32)
        Me.I5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.I5.TabIndex = 10
        Me.I5.TabStop = False
        Me.I5.Visible = False
        '
        'I6
        '
        Me.I6.Image = CType(resources.GetObject("I6.Image"), System.Drawing.Image)
        Me.I6.Location = New System.Drawing.Point(360, 160)
        Me.I6.Name = "I6"
        Me.I6.Size = New System.Drawing.Size(32, 32)
        Me.I6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.I6.TabIndex = 11
        Me.I6.TabStop = False
        Me.I6.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(352, 296)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 16)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "enregistrer"
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(352, 312)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 16)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "lecture"
        Me.Button3.Visible = False
        '
        'MatiereBox
        '
        Me.MatiereBox.BackColor = System.Drawing.Color.PowderBlue
        Me.MatiereBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MatiereBox.Location = New System.Drawing.Point(352, 16)
        Me.MatiereBox.Name = "MatiereBox"
        Me.MatiereBox.Size = New System.Drawing.Size(168, 21)
        Me.MatiereBox.TabIndex = 2
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(184, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 24)
        Me.Button6.TabIndex = 15
        Me.Button6.Text = "Modifier prix"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(352, 280)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 16)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "Label14"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Lavender
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.l2)
        Me.Panel2.Controls.Add(Me.l3)
        Me.Panel2.Controls.Add(Me.l1)
        Me.Panel2.Controls.Add(Me.l4)
        Me.Panel2.Location = New System.Drawing.Point(8, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(320, 264)
        Me.Panel2.TabIndex = 18
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.Location = New System.Drawing.Point(160, 232)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 24)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Total en €"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(248, 232)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(64, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = ""
        '
        'l2
        '
        Me.l2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.l2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l2.ItemHeight = 12
        Me.l2.Location = New System.Drawing.Point(168, 8)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(80, 220)
        Me.l2.TabIndex = 3
        '
        'l3
        '
        Me.l3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.l3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l3.ItemHeight = 12
        Me.l3.Location = New System.Drawing.Point(136, 8)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(32, 220)
        Me.l3.TabIndex = 2
        '
        'l1
        '
        Me.l1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.l1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l1.ItemHeight = 12
        Me.l1.Location = New System.Drawing.Point(8, 8)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(128, 220)
        Me.l1.TabIndex = 1
        '
        'l4
        '
        Me.l4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.l4.BackColor = System.Drawing.Color.White
        Me.l4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l4.ItemHeight = 12
        Me.l4.Location = New System.Drawing.Point(248, 8)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(64, 220)
        Me.l4.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(504, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(144, 24)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Label15"
        Me.Label15.Visible = False
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(504, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(128, 24)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Label16"
        Me.Label16.Visible = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(512, 64)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 24)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "Label18"
        Me.Label18.Visible = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(520, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(168, 56)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "DevisMat"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl1.Location = New System.Drawing.Point(344, 64)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(344, 352)
        Me.TabControl1.TabIndex = 23
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.LinkLabel1)
        Me.TabPage1.Controls.Add(Me.PictureBox13)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(336, 326)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Devis Matière"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(80, 288)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(248, 24)
        Me.LinkLabel1.TabIndex = 20
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Achat d'un numéro de licence en ligne"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox13
        '
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(24, 272)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(43, 43)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox13.TabIndex = 19
        Me.PictureBox13.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LinkLabel2)
        Me.TabPage2.Controls.Add(Me.PictureBox14)
        Me.TabPage2.Controls.Add(Me.ListBox1)
        Me.TabPage2.Controls.Add(Me.ListBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(336, 326)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Commande Matière"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Location = New System.Drawing.Point(112, 288)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(176, 24)
        Me.LinkLabel2.TabIndex = 31
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Mon numéro de licence"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox14
        '
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(24, 272)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(43, 43)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 30
        Me.PictureBox14.TabStop = False
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(224, 264)
        Me.ListBox1.TabIndex = 28
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(240, 8)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(88, 264)
        Me.ListBox2.TabIndex = 29
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.longueurmat)
        Me.Panel3.Controls.Add(Me.labeltype)
        Me.Panel3.Location = New System.Drawing.Point(344, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(344, 80)
        Me.Panel3.TabIndex = 24
        '
        'longueurmat
        '
        Me.longueurmat.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.longueurmat.Location = New System.Drawing.Point(0, 40)
        Me.longueurmat.Name = "longueurmat"
        Me.longueurmat.Size = New System.Drawing.Size(176, 24)
        Me.longueurmat.TabIndex = 1
        Me.longueurmat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.longueurmat.Visible = False
        '
        'labeltype
        '
        Me.labeltype.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.labeltype.Location = New System.Drawing.Point(0, 0)
        Me.labeltype.Name = "labeltype"
        Me.labeltype.Size = New System.Drawing.Size(176, 24)
        Me.labeltype.TabIndex = 0
        Me.labeltype.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labeltype.Visible = False
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "Supprimer"
        '
        'list1
        '
        Me.list1.Location = New System.Drawing.Point(56, 464)
        Me.list1.Name = "list1"
        Me.list1.Size = New System.Drawing.Size(312, 82)
        Me.list1.TabIndex = 25
        '
        'list2
        '
        Me.list2.Location = New System.Drawing.Point(376, 464)
        Me.list2.Name = "list2"
        Me.list2.Size = New System.Drawing.Size(160, 82)
        Me.list2.TabIndex = 26
        '
        'Printdevis
        '
        '
        'PrintPreview3
        '
        Me.PrintPreview3.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreview3.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreview3.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreview3.Enabled = True
        Me.PrintPreview3.Icon = CType(resources.GetObject("PrintPreview3.Icon"), System.Drawing.Icon)
        Me.PrintPreview3.Location = New System.Drawing.Point(326, 17)
        Me.PrintPreview3.MinimumSize = New System.Drawing.Size(375, 250)
        Me.PrintPreview3.Name = "PrintPreview3"
        Me.PrintPreview3.TransparencyKey = System.Drawing.Color.Empty
        Me.PrintPreview3.Visible = False
        '
        'Printcommat
        '
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(690, 416)
        Me.Controls.Add(Me.list2)
        Me.Controls.Add(Me.list1)
        Me.Controls.Add(Me.MatiereBox)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.I6)
        Me.Controls.Add(Me.I5)
        Me.Controls.Add(Me.I4)
        Me.Controls.Add(Me.I3)
        Me.Controls.Add(Me.I2)
        Me.Controls.Add(Me.I1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.choix)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DevisMat"
        Me.Panel1.ResumeLayout(False)
        Me.tubcir.ResumeLayout(False)
        CType(Me.tcir4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tcir3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tcir2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tcir1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cerbox.ResumeLayout(False)
        CType(Me.cir3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cir2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cir1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.recbox.ResumeLayout(False)
        CType(Me.Nrec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rec3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rec1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hexBox.ResumeLayout(False)
        CType(Me.hex3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hex2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hex1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tubhex.ResumeLayout(False)
        CType(Me.thex4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thex3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thex2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thex1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tubrec.ResumeLayout(False)
        CType(Me.trec4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trec3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trec5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trec2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trec1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
