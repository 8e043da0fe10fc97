Partial Class Form1
    Inherits System.Windows.Forms.Form

    'UWAGA: następująca procedura jest wymagana przez Projektanta formularzy systemu Windows
    'Możesz to modyfikować, używając Projektanta formularzy systemu Windows. 
    'Nie należy modyfikować za pomocą edytora kodu.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Header_Top = New System.Windows.Forms.Label()
        Me.Version = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Text_Prad = New System.Windows.Forms.TextBox()
        Me.Text_Moc = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.check_3_fazowe = New System.Windows.Forms.RadioButton()
        Me.check_1_fazowe = New System.Windows.Forms.RadioButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.FALOWNIKIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fal_LS = New TeldeRia.Fal_LS()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.imgFalowniki = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cmbFalSeria = New System.Windows.Forms.ComboBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Fal_prad = New System.Windows.Forms.Label()
        Me.Fal_moc = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Glebokosc = New System.Windows.Forms.Label()
        Me.Wysokosc = New System.Windows.Forms.Label()
        Me.Szerokosc = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.FALOWNIKIDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Linia = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FALOWNIKIBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FALOWNIKIBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.check_IP = New System.Windows.Forms.Label()
        Me.check_zasilanie = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.KontaktToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Kontakt = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Osprzet = New System.Windows.Forms.GroupBox()
        Me.Osprzet_seria = New System.Windows.Forms.Label()
        Me.Osprzet_opis_16 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_16 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_15 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_15 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_14 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_14 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_13 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_13 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_12 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_12 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_11 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_11 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_10 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_10 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_9 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_9 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_8 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_8 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_7 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_7 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_6 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_6 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_5 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_5 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_4 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_4 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_3 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_3 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_2 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_2 = New System.Windows.Forms.TextBox()
        Me.Osprzet_opis_1 = New System.Windows.Forms.Label()
        Me.Osprzet_symbol_1 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Time = New System.Windows.Forms.Label()
        Me.Trial = New System.Windows.Forms.Label()
        Me.ID = New System.Windows.Forms.Label()
        Me.FALOWNIKITableAdapter = New TeldeRia.Fal_LSTableAdapters.FALOWNIKITableAdapter()
        Me.TableAdapterManager = New TeldeRia.Fal_LSTableAdapters.TableAdapterManager()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.FALOWNIKIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fal_LS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.imgFalowniki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FALOWNIKIDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FALOWNIKIBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FALOWNIKIBindingNavigator.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Kontakt.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Osprzet.SuspendLayout()
        Me.SuspendLayout()
        '
        'Header_Top
        '
        Me.Header_Top.AutoSize = True
        Me.Header_Top.BackColor = System.Drawing.Color.Transparent
        Me.Header_Top.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.25!, System.Drawing.FontStyle.Bold)
        Me.Header_Top.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Header_Top.Location = New System.Drawing.Point(38, 21)
        Me.Header_Top.Name = "Header_Top"
        Me.Header_Top.Size = New System.Drawing.Size(160, 29)
        Me.Header_Top.TabIndex = 3
        Me.Header_Top.Text = "Header_Top"
        '
        'Version
        '
        Me.Version.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Version.AutoSize = True
        Me.Version.BackColor = System.Drawing.Color.Transparent
        Me.Version.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Version.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Version.Location = New System.Drawing.Point(717, 610)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(54, 16)
        Me.Version.TabIndex = 5
        Me.Version.Text = "Version"
        Me.Version.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Text_Prad)
        Me.GroupBox1.Controls.Add(Me.Text_Moc)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(34, 98)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(201, 138)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Text_Prad
        '
        Me.Text_Prad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_Prad.Location = New System.Drawing.Point(83, 100)
        Me.Text_Prad.Name = "Text_Prad"
        Me.Text_Prad.Size = New System.Drawing.Size(55, 20)
        Me.Text_Prad.TabIndex = 9
        Me.Text_Prad.Text = "4"
        Me.Text_Prad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text_Moc
        '
        Me.Text_Moc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_Moc.Location = New System.Drawing.Point(83, 78)
        Me.Text_Moc.Name = "Text_Moc"
        Me.Text_Moc.Size = New System.Drawing.Size(55, 20)
        Me.Text_Moc.TabIndex = 8
        Me.Text_Moc.Text = "2"
        Me.Text_Moc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(145, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "A"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(145, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "kW"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Prąd silnika:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Moc silnika:"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(17, 46)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(123, 17)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Dobór według prądu"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(17, 23)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(121, 17)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Dobór według mocy"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(302, 603)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Wyjście"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.check_3_fazowe)
        Me.GroupBox2.Controls.Add(Me.check_1_fazowe)
        Me.GroupBox2.Location = New System.Drawing.Point(34, 242)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(201, 76)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'check_3_fazowe
        '
        Me.check_3_fazowe.AutoSize = True
        Me.check_3_fazowe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.check_3_fazowe.Location = New System.Drawing.Point(17, 46)
        Me.check_3_fazowe.Name = "check_3_fazowe"
        Me.check_3_fazowe.Size = New System.Drawing.Size(68, 17)
        Me.check_3_fazowe.TabIndex = 3
        Me.check_3_fazowe.TabStop = True
        Me.check_3_fazowe.Text = "3-fazowe"
        Me.check_3_fazowe.UseVisualStyleBackColor = True
        '
        'check_1_fazowe
        '
        Me.check_1_fazowe.AutoSize = True
        Me.check_1_fazowe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.check_1_fazowe.Location = New System.Drawing.Point(17, 23)
        Me.check_1_fazowe.Name = "check_1_fazowe"
        Me.check_1_fazowe.Size = New System.Drawing.Size(68, 17)
        Me.check_1_fazowe.TabIndex = 2
        Me.check_1_fazowe.TabStop = True
        Me.check_1_fazowe.Text = "1-fazowe"
        Me.check_1_fazowe.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(97, 324)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Dobór"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.TextBox10)
        Me.GroupBox3.Controls.Add(Me.TextBox9)
        Me.GroupBox3.Controls.Add(Me.TextBox8)
        Me.GroupBox3.Controls.Add(Me.TextBox7)
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Location = New System.Drawing.Point(34, 362)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(250, 238)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'TextBox10
        '
        Me.TextBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Rezystor", True))
        Me.TextBox10.Location = New System.Drawing.Point(70, 204)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(174, 20)
        Me.TextBox10.TabIndex = 17
        '
        'FALOWNIKIBindingSource
        '
        Me.FALOWNIKIBindingSource.DataMember = "FALOWNIKI"
        Me.FALOWNIKIBindingSource.DataSource = Me.Fal_LS
        '
        'Fal_LS
        '
        Me.Fal_LS.DataSetName = "Fal_LS"
        Me.Fal_LS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox9
        '
        Me.TextBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Modul_ham", True))
        Me.TextBox9.Location = New System.Drawing.Point(108, 178)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(136, 20)
        Me.TextBox9.TabIndex = 16
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Filtr_wyj", True))
        Me.TextBox8.Location = New System.Drawing.Point(95, 152)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(149, 20)
        Me.TextBox8.TabIndex = 15
        '
        'TextBox7
        '
        Me.TextBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Stycznik", True))
        Me.TextBox7.Location = New System.Drawing.Point(120, 126)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(124, 20)
        Me.TextBox7.TabIndex = 14
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "FOOTPRINT", True))
        Me.TextBox6.Location = New System.Drawing.Point(147, 100)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(97, 20)
        Me.TextBox6.TabIndex = 13
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Filtr_wej_B", True))
        Me.TextBox5.Location = New System.Drawing.Point(130, 74)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(114, 20)
        Me.TextBox5.TabIndex = 12
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Filtr_wej_A", True))
        Me.TextBox4.Location = New System.Drawing.Point(130, 48)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(114, 20)
        Me.TextBox4.TabIndex = 11
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Zabezpieczenie", True))
        Me.TextBox3.Location = New System.Drawing.Point(96, 22)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(148, 20)
        Me.TextBox3.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(14, 207)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Rezystor:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(14, 181)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Moduł hamujący:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(14, 155)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Filtr wyjściowy:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 129)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Stycznik wejściowy:"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(14, 97)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 26)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Filtr klasy FOOTPRINT montowany pod falownik:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(114, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Filtr wejściowy klasy B:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Filtr wejściowy klasy A:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Zabezpieczenie:"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.CheckBox1.Location = New System.Drawing.Point(29, 344)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 13
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.imgFalowniki)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.cmbFalSeria)
        Me.GroupBox4.Controls.Add(Me.TextBox11)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Fal_prad)
        Me.GroupBox4.Controls.Add(Me.Fal_moc)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.PictureBox3)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Glebokosc)
        Me.GroupBox4.Controls.Add(Me.Wysokosc)
        Me.GroupBox4.Controls.Add(Me.Szerokosc)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.CheckBox5)
        Me.GroupBox4.Controls.Add(Me.CheckBox4)
        Me.GroupBox4.Controls.Add(Me.CheckBox3)
        Me.GroupBox4.Controls.Add(Me.CheckBox2)
        Me.GroupBox4.Controls.Add(Me.CheckBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(393, 98)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(348, 502)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'imgFalowniki
        '
        Me.imgFalowniki.Location = New System.Drawing.Point(234, 46)
        Me.imgFalowniki.Name = "imgFalowniki"
        Me.imgFalowniki.Size = New System.Drawing.Size(105, 83)
        Me.imgFalowniki.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgFalowniki.TabIndex = 39
        Me.imgFalowniki.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(147, 62)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(15, 15)
        Me.Label28.TabIndex = 37
        Me.Label28.Text = "A"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(98, 42)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(26, 15)
        Me.Label27.TabIndex = 36
        Me.Label27.Text = "kW"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(13, 114)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(193, 15)
        Me.Label26.TabIndex = 35
        Me.Label26.Text = "! Brak panela w standardzie !"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(26, 132)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(313, 209)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "13" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "14"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(218, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(93, 13)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "<- - zmień serię"
        '
        'cmbFalSeria
        '
        Me.cmbFalSeria.FormattingEnabled = True
        Me.cmbFalSeria.Items.AddRange(New Object() {"iE5", "iC5", "M100", "iG5A", "G100", "S100", "iS5", "iS7", "H100"})
        Me.cmbFalSeria.Location = New System.Drawing.Point(119, 16)
        Me.cmbFalSeria.Name = "cmbFalSeria"
        Me.cmbFalSeria.Size = New System.Drawing.Size(93, 21)
        Me.cmbFalSeria.TabIndex = 13
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Model", True))
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(79, 83)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(136, 21)
        Me.TextBox11.TabIndex = 18
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(26, 85)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 15)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "Symbol:"
        '
        'Fal_prad
        '
        Me.Fal_prad.AutoSize = True
        Me.Fal_prad.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Prd", True))
        Me.Fal_prad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Fal_prad.Location = New System.Drawing.Point(118, 62)
        Me.Fal_prad.Name = "Fal_prad"
        Me.Fal_prad.Size = New System.Drawing.Size(23, 15)
        Me.Fal_prad.TabIndex = 30
        Me.Fal_prad.Text = "4A"
        '
        'Fal_moc
        '
        Me.Fal_moc.AutoSize = True
        Me.Fal_moc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Moc", True))
        Me.Fal_moc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Fal_moc.Location = New System.Drawing.Point(58, 42)
        Me.Fal_moc.Name = "Fal_moc"
        Me.Fal_moc.Size = New System.Drawing.Size(34, 15)
        Me.Fal_moc.TabIndex = 29
        Me.Fal_moc.Text = "2kW"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Seria", True))
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(62, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(37, 15)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "iG5A"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(26, 62)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(92, 15)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Prąd wyjściowy:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(26, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 15)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "Moc:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(26, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(39, 15)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "Seria:"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(188, 404)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(112, 67)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 24
        Me.PictureBox3.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(137, 473)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "Osprzęt"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Glebokosc
        '
        Me.Glebokosc.AutoSize = True
        Me.Glebokosc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Glebokosc", True))
        Me.Glebokosc.Location = New System.Drawing.Point(85, 445)
        Me.Glebokosc.Name = "Glebokosc"
        Me.Glebokosc.Size = New System.Drawing.Size(29, 13)
        Me.Glebokosc.TabIndex = 23
        Me.Glebokosc.Text = "0mm"
        '
        'Wysokosc
        '
        Me.Wysokosc.AutoSize = True
        Me.Wysokosc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Wysokosc", True))
        Me.Wysokosc.Location = New System.Drawing.Point(85, 429)
        Me.Wysokosc.Name = "Wysokosc"
        Me.Wysokosc.Size = New System.Drawing.Size(29, 13)
        Me.Wysokosc.TabIndex = 22
        Me.Wysokosc.Text = "0mm"
        '
        'Szerokosc
        '
        Me.Szerokosc.AutoSize = True
        Me.Szerokosc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Szerokosc", True))
        Me.Szerokosc.Location = New System.Drawing.Point(85, 413)
        Me.Szerokosc.Name = "Szerokosc"
        Me.Szerokosc.Size = New System.Drawing.Size(29, 13)
        Me.Szerokosc.TabIndex = 21
        Me.Szerokosc.Text = "0mm"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(26, 445)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 13)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Głębokość:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(26, 429)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 13)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Wysokość:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(26, 413)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 13)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Szerokość:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(27, 396)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 13)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Wymiary:"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.CheckBox5.Location = New System.Drawing.Point(187, 361)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox5.TabIndex = 17
        Me.CheckBox5.TabStop = False
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.CheckBox4.Location = New System.Drawing.Point(187, 344)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox4.TabIndex = 16
        Me.CheckBox4.TabStop = False
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Enabled = False
        Me.CheckBox3.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.CheckBox3.Location = New System.Drawing.Point(29, 378)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox3.TabIndex = 15
        Me.CheckBox3.TabStop = False
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Enabled = False
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.CheckBox2.Location = New System.Drawing.Point(29, 361)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox2.TabIndex = 14
        Me.CheckBox2.TabStop = False
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(251, 230)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 15)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "iG5A"
        '
        'FALOWNIKIDataGridView
        '
        Me.FALOWNIKIDataGridView.AutoGenerateColumns = False
        Me.FALOWNIKIDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FALOWNIKIDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.FALOWNIKIDataGridView.DataSource = Me.FALOWNIKIBindingSource
        Me.FALOWNIKIDataGridView.Location = New System.Drawing.Point(12, 32)
        Me.FALOWNIKIDataGridView.Name = "FALOWNIKIDataGridView"
        Me.FALOWNIKIDataGridView.Size = New System.Drawing.Size(770, 85)
        Me.FALOWNIKIDataGridView.TabIndex = 39
        Me.FALOWNIKIDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Producent"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Producent"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Seria"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Seria"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Model"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Moc"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Moc"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Prd"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Prd"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Moc_ZM"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Moc_ZM"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Prd_ZM"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Prd_ZM"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "IP"
        Me.DataGridViewTextBoxColumn9.HeaderText = "IP"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Zasilanie"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Zasilanie"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Zabezpieczenie"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Zabezpieczenie"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Filtr_wej_A"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Filtr_wej_A"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Filtr_wej_B"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Filtr_wej_B"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "FOOTPRINT"
        Me.DataGridViewTextBoxColumn14.HeaderText = "FOOTPRINT"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Stycznik"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Stycznik"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Filtr_wyj"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Filtr_wyj"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Modul_ham"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Modul_ham"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Rezystor"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Rezystor"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Szerokosc"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Szerokosc"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Wysokosc"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Wysokosc"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Glebokosc"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Glebokosc"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Linia
        '
        Me.Linia.AutoSize = True
        Me.Linia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Linia.Location = New System.Drawing.Point(253, 297)
        Me.Linia.Name = "Linia"
        Me.Linia.Size = New System.Drawing.Size(39, 15)
        Me.Linia.TabIndex = 38
        Me.Linia.Text = "Linia"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(2, 84)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(770, 8)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(530, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(242, 66)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'FALOWNIKIBindingNavigator
        '
        Me.FALOWNIKIBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.FALOWNIKIBindingNavigator.BindingSource = Me.FALOWNIKIBindingSource
        Me.FALOWNIKIBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FALOWNIKIBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.FALOWNIKIBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.FALOWNIKIBindingNavigatorSaveItem})
        Me.FALOWNIKIBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FALOWNIKIBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FALOWNIKIBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FALOWNIKIBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FALOWNIKIBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FALOWNIKIBindingNavigator.Name = "FALOWNIKIBindingNavigator"
        Me.FALOWNIKIBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FALOWNIKIBindingNavigator.Size = New System.Drawing.Size(784, 25)
        Me.FALOWNIKIBindingNavigator.TabIndex = 39
        Me.FALOWNIKIBindingNavigator.Text = "BindingNavigator1"
        Me.FALOWNIKIBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Dodaj nowy"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(29, 22)
        Me.BindingNavigatorCountItem.Text = "z {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Suma elementów"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Usuń"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Przenieś pierwszy"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Przenieś poprzedni"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Pozycja"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Bieżąca pozycja"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Przenieś następny"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Przenieś ostatni"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'FALOWNIKIBindingNavigatorSaveItem
        '
        Me.FALOWNIKIBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FALOWNIKIBindingNavigatorSaveItem.Image = CType(resources.GetObject("FALOWNIKIBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FALOWNIKIBindingNavigatorSaveItem.Name = "FALOWNIKIBindingNavigatorSaveItem"
        Me.FALOWNIKIBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.FALOWNIKIBindingNavigatorSaveItem.Text = "Zapisz dane"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(253, 146)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(103, 15)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "Selected_seria"
        '
        'check_IP
        '
        Me.check_IP.AutoSize = True
        Me.check_IP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "IP", True))
        Me.check_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.check_IP.Location = New System.Drawing.Point(251, 187)
        Me.check_IP.Name = "check_IP"
        Me.check_IP.Size = New System.Drawing.Size(20, 15)
        Me.check_IP.TabIndex = 40
        Me.check_IP.Text = "IP"
        '
        'check_zasilanie
        '
        Me.check_zasilanie.AutoSize = True
        Me.check_zasilanie.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "Zasilanie", True))
        Me.check_zasilanie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.check_zasilanie.Location = New System.Drawing.Point(251, 209)
        Me.check_zasilanie.Name = "check_zasilanie"
        Me.check_zasilanie.Size = New System.Drawing.Size(66, 15)
        Me.check_zasilanie.TabIndex = 41
        Me.check_zasilanie.Text = "Zasilanie"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KontaktToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 42
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'KontaktToolStripMenuItem
        '
        Me.KontaktToolStripMenuItem.Name = "KontaktToolStripMenuItem"
        Me.KontaktToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.KontaktToolStripMenuItem.Text = "Kontakt"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ExitToolStripMenuItem.Text = "Wyjście"
        '
        'Kontakt
        '
        Me.Kontakt.BackColor = System.Drawing.Color.White
        Me.Kontakt.BackgroundImage = My.Resources.Resources.Back_kontakt
        Me.Kontakt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Kontakt.Controls.Add(Me.LinkLabel1)
        Me.Kontakt.Controls.Add(Me.Button4)
        Me.Kontakt.Controls.Add(Me.DataGridView1)
        Me.Kontakt.Controls.Add(Me.Label36)
        Me.Kontakt.Controls.Add(Me.Label35)
        Me.Kontakt.Controls.Add(Me.Label33)
        Me.Kontakt.Controls.Add(Me.Label34)
        Me.Kontakt.Controls.Add(Me.Label31)
        Me.Kontakt.Controls.Add(Me.Label30)
        Me.Kontakt.Controls.Add(Me.Label29)
        Me.Kontakt.Controls.Add(Me.PictureBox4)
        Me.Kontakt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kontakt.Location = New System.Drawing.Point(9, 95)
        Me.Kontakt.Margin = New System.Windows.Forms.Padding(0)
        Me.Kontakt.Name = "Kontakt"
        Me.Kontakt.Padding = New System.Windows.Forms.Padding(0)
        Me.Kontakt.Size = New System.Drawing.Size(760, 505)
        Me.Kontakt.TabIndex = 43
        Me.Kontakt.TabStop = False
        Me.Kontakt.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.LinkLabel1.Location = New System.Drawing.Point(569, 307)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(97, 20)
        Me.LinkLabel1.TabIndex = 45
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.firma.example"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(591, 340)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 44
        Me.Button4.Text = "Powrót"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42})
        Me.DataGridView1.DataSource = Me.FALOWNIKIBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(-12, 525)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(787, 10)
        Me.DataGridView1.TabIndex = 39
        Me.DataGridView1.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn22.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Producent"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Producent"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Seria"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Seria"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Model"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Moc"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Moc"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Prd"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Prd"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Moc_ZM"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Moc_ZM"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Prd_ZM"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Prd_ZM"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "IP"
        Me.DataGridViewTextBoxColumn30.HeaderText = "IP"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Zasilanie"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Zasilanie"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Zabezpieczenie"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Zabezpieczenie"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Filtr_wej_A"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Filtr_wej_A"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Filtr_wej_B"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Filtr_wej_B"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "FOOTPRINT"
        Me.DataGridViewTextBoxColumn35.HeaderText = "FOOTPRINT"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Stycznik"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Stycznik"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Filtr_wyj"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Filtr_wyj"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Modul_ham"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Modul_ham"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Rezystor"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Rezystor"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Szerokosc"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Szerokosc"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Wysokosc"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Wysokosc"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Glebokosc"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Glebokosc"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(167, 479)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(419, 15)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "Nie odpowiadamy za niaprawidłowy dobór falowników do państwa aplikacji."
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(59, 459)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(577, 15)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "Program służy do ogólnego doboru falowników. W przypadku, jakicholwiej wąrpliwośc" &
    "i prosimy o kontakt."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(550, 275)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(151, 20)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "email: kontakt@firma.example"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(550, 242)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(155, 20)
        Me.Label34.TabIndex = 5
        Me.Label34.Text = "fax. (0-00) 555 00 02"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(550, 216)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(151, 20)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "tel. (0-00) 555 00 01"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(550, 174)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(104, 20)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "00-000 Miasto"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(550, 146)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(203, 20)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "ul. Przykładowa 1"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.PELROBEX
        Me.PictureBox4.Location = New System.Drawing.Point(549, 67)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(164, 51)
        Me.PictureBox4.TabIndex = 1
        Me.PictureBox4.TabStop = False
        '
        'Osprzet
        '
        Me.Osprzet.BackColor = System.Drawing.Color.White
        Me.Osprzet.Controls.Add(Me.Osprzet_seria)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_16)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_16)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_15)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_15)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_14)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_14)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_13)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_13)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_12)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_12)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_11)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_11)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_10)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_10)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_9)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_9)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_8)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_8)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_7)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_7)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_6)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_6)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_5)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_5)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_4)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_4)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_3)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_3)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_2)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_2)
        Me.Osprzet.Controls.Add(Me.Osprzet_opis_1)
        Me.Osprzet.Controls.Add(Me.Osprzet_symbol_1)
        Me.Osprzet.Controls.Add(Me.Button5)
        Me.Osprzet.Location = New System.Drawing.Point(393, 98)
        Me.Osprzet.Name = "Osprzet"
        Me.Osprzet.Size = New System.Drawing.Size(348, 502)
        Me.Osprzet.TabIndex = 40
        Me.Osprzet.TabStop = False
        Me.Osprzet.Text = "Osprzęt"
        Me.Osprzet.Visible = False
        '
        'Osprzet_seria
        '
        Me.Osprzet_seria.AutoSize = True
        Me.Osprzet_seria.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Osprzet_seria.Location = New System.Drawing.Point(120, 13)
        Me.Osprzet_seria.Name = "Osprzet_seria"
        Me.Osprzet_seria.Size = New System.Drawing.Size(85, 16)
        Me.Osprzet_seria.TabIndex = 46
        Me.Osprzet_seria.Text = "Seria: iG5A"
        '
        'Osprzet_opis_16
        '
        Me.Osprzet_opis_16.AutoSize = True
        Me.Osprzet_opis_16.Location = New System.Drawing.Point(100, 448)
        Me.Osprzet_opis_16.Name = "Osprzet_opis_16"
        Me.Osprzet_opis_16.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_16.TabIndex = 45
        Me.Osprzet_opis_16.Text = "Moc silnika:"
        '
        'Osprzet_symbol_16
        '
        Me.Osprzet_symbol_16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_16.Location = New System.Drawing.Point(16, 445)
        Me.Osprzet_symbol_16.Name = "Osprzet_symbol_16"
        Me.Osprzet_symbol_16.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_16.TabIndex = 44
        Me.Osprzet_symbol_16.Text = " "
        Me.Osprzet_symbol_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_15
        '
        Me.Osprzet_opis_15.AutoSize = True
        Me.Osprzet_opis_15.Location = New System.Drawing.Point(100, 421)
        Me.Osprzet_opis_15.Name = "Osprzet_opis_15"
        Me.Osprzet_opis_15.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_15.TabIndex = 43
        Me.Osprzet_opis_15.Text = "Moc silnika:"
        '
        'Osprzet_symbol_15
        '
        Me.Osprzet_symbol_15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_15.Location = New System.Drawing.Point(16, 418)
        Me.Osprzet_symbol_15.Name = "Osprzet_symbol_15"
        Me.Osprzet_symbol_15.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_15.TabIndex = 42
        Me.Osprzet_symbol_15.Text = " "
        Me.Osprzet_symbol_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_14
        '
        Me.Osprzet_opis_14.AutoSize = True
        Me.Osprzet_opis_14.Location = New System.Drawing.Point(100, 391)
        Me.Osprzet_opis_14.Name = "Osprzet_opis_14"
        Me.Osprzet_opis_14.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_14.TabIndex = 41
        Me.Osprzet_opis_14.Text = "Moc silnika:"
        '
        'Osprzet_symbol_14
        '
        Me.Osprzet_symbol_14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_14.Location = New System.Drawing.Point(16, 388)
        Me.Osprzet_symbol_14.Name = "Osprzet_symbol_14"
        Me.Osprzet_symbol_14.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_14.TabIndex = 40
        Me.Osprzet_symbol_14.Text = " "
        Me.Osprzet_symbol_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_13
        '
        Me.Osprzet_opis_13.AutoSize = True
        Me.Osprzet_opis_13.Location = New System.Drawing.Point(100, 364)
        Me.Osprzet_opis_13.Name = "Osprzet_opis_13"
        Me.Osprzet_opis_13.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_13.TabIndex = 39
        Me.Osprzet_opis_13.Text = "Moc silnika:"
        '
        'Osprzet_symbol_13
        '
        Me.Osprzet_symbol_13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_13.Location = New System.Drawing.Point(16, 361)
        Me.Osprzet_symbol_13.Name = "Osprzet_symbol_13"
        Me.Osprzet_symbol_13.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_13.TabIndex = 38
        Me.Osprzet_symbol_13.Text = " "
        Me.Osprzet_symbol_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_12
        '
        Me.Osprzet_opis_12.AutoSize = True
        Me.Osprzet_opis_12.Location = New System.Drawing.Point(100, 338)
        Me.Osprzet_opis_12.Name = "Osprzet_opis_12"
        Me.Osprzet_opis_12.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_12.TabIndex = 37
        Me.Osprzet_opis_12.Text = "Moc silnika:"
        '
        'Osprzet_symbol_12
        '
        Me.Osprzet_symbol_12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_12.Location = New System.Drawing.Point(16, 335)
        Me.Osprzet_symbol_12.Name = "Osprzet_symbol_12"
        Me.Osprzet_symbol_12.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_12.TabIndex = 36
        Me.Osprzet_symbol_12.Text = " "
        Me.Osprzet_symbol_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_11
        '
        Me.Osprzet_opis_11.AutoSize = True
        Me.Osprzet_opis_11.Location = New System.Drawing.Point(100, 312)
        Me.Osprzet_opis_11.Name = "Osprzet_opis_11"
        Me.Osprzet_opis_11.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_11.TabIndex = 35
        Me.Osprzet_opis_11.Text = "Moc silnika:"
        '
        'Osprzet_symbol_11
        '
        Me.Osprzet_symbol_11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_11.Location = New System.Drawing.Point(16, 309)
        Me.Osprzet_symbol_11.Name = "Osprzet_symbol_11"
        Me.Osprzet_symbol_11.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_11.TabIndex = 34
        Me.Osprzet_symbol_11.Text = " "
        Me.Osprzet_symbol_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_10
        '
        Me.Osprzet_opis_10.AutoSize = True
        Me.Osprzet_opis_10.Location = New System.Drawing.Point(100, 282)
        Me.Osprzet_opis_10.Name = "Osprzet_opis_10"
        Me.Osprzet_opis_10.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_10.TabIndex = 33
        Me.Osprzet_opis_10.Text = "Moc silnika:"
        '
        'Osprzet_symbol_10
        '
        Me.Osprzet_symbol_10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_10.Location = New System.Drawing.Point(16, 279)
        Me.Osprzet_symbol_10.Name = "Osprzet_symbol_10"
        Me.Osprzet_symbol_10.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_10.TabIndex = 32
        Me.Osprzet_symbol_10.Text = " "
        Me.Osprzet_symbol_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_9
        '
        Me.Osprzet_opis_9.AutoSize = True
        Me.Osprzet_opis_9.Location = New System.Drawing.Point(100, 255)
        Me.Osprzet_opis_9.Name = "Osprzet_opis_9"
        Me.Osprzet_opis_9.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_9.TabIndex = 31
        Me.Osprzet_opis_9.Text = "Moc silnika:"
        '
        'Osprzet_symbol_9
        '
        Me.Osprzet_symbol_9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_9.Location = New System.Drawing.Point(16, 252)
        Me.Osprzet_symbol_9.Name = "Osprzet_symbol_9"
        Me.Osprzet_symbol_9.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_9.TabIndex = 30
        Me.Osprzet_symbol_9.Text = " "
        Me.Osprzet_symbol_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_8
        '
        Me.Osprzet_opis_8.AutoSize = True
        Me.Osprzet_opis_8.Location = New System.Drawing.Point(100, 229)
        Me.Osprzet_opis_8.Name = "Osprzet_opis_8"
        Me.Osprzet_opis_8.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_8.TabIndex = 29
        Me.Osprzet_opis_8.Text = "Moc silnika:"
        '
        'Osprzet_symbol_8
        '
        Me.Osprzet_symbol_8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_8.Location = New System.Drawing.Point(16, 226)
        Me.Osprzet_symbol_8.Name = "Osprzet_symbol_8"
        Me.Osprzet_symbol_8.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_8.TabIndex = 28
        Me.Osprzet_symbol_8.Text = " "
        Me.Osprzet_symbol_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_7
        '
        Me.Osprzet_opis_7.AutoSize = True
        Me.Osprzet_opis_7.Location = New System.Drawing.Point(100, 202)
        Me.Osprzet_opis_7.Name = "Osprzet_opis_7"
        Me.Osprzet_opis_7.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_7.TabIndex = 27
        Me.Osprzet_opis_7.Text = "Moc silnika:"
        '
        'Osprzet_symbol_7
        '
        Me.Osprzet_symbol_7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_7.Location = New System.Drawing.Point(16, 199)
        Me.Osprzet_symbol_7.Name = "Osprzet_symbol_7"
        Me.Osprzet_symbol_7.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_7.TabIndex = 26
        Me.Osprzet_symbol_7.Text = " "
        Me.Osprzet_symbol_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_6
        '
        Me.Osprzet_opis_6.AutoSize = True
        Me.Osprzet_opis_6.Location = New System.Drawing.Point(100, 173)
        Me.Osprzet_opis_6.Name = "Osprzet_opis_6"
        Me.Osprzet_opis_6.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_6.TabIndex = 25
        Me.Osprzet_opis_6.Text = "Moc silnika:"
        '
        'Osprzet_symbol_6
        '
        Me.Osprzet_symbol_6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_6.Location = New System.Drawing.Point(16, 170)
        Me.Osprzet_symbol_6.Name = "Osprzet_symbol_6"
        Me.Osprzet_symbol_6.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_6.TabIndex = 24
        Me.Osprzet_symbol_6.Text = " "
        Me.Osprzet_symbol_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_5
        '
        Me.Osprzet_opis_5.AutoSize = True
        Me.Osprzet_opis_5.Location = New System.Drawing.Point(100, 146)
        Me.Osprzet_opis_5.Name = "Osprzet_opis_5"
        Me.Osprzet_opis_5.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_5.TabIndex = 23
        Me.Osprzet_opis_5.Text = "Moc silnika:"
        '
        'Osprzet_symbol_5
        '
        Me.Osprzet_symbol_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_5.Location = New System.Drawing.Point(16, 143)
        Me.Osprzet_symbol_5.Name = "Osprzet_symbol_5"
        Me.Osprzet_symbol_5.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_5.TabIndex = 22
        Me.Osprzet_symbol_5.Text = " "
        Me.Osprzet_symbol_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_4
        '
        Me.Osprzet_opis_4.AutoSize = True
        Me.Osprzet_opis_4.Location = New System.Drawing.Point(100, 120)
        Me.Osprzet_opis_4.Name = "Osprzet_opis_4"
        Me.Osprzet_opis_4.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_4.TabIndex = 21
        Me.Osprzet_opis_4.Text = "Moc silnika:"
        '
        'Osprzet_symbol_4
        '
        Me.Osprzet_symbol_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_4.Location = New System.Drawing.Point(16, 117)
        Me.Osprzet_symbol_4.Name = "Osprzet_symbol_4"
        Me.Osprzet_symbol_4.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_4.TabIndex = 20
        Me.Osprzet_symbol_4.Text = " "
        Me.Osprzet_symbol_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_3
        '
        Me.Osprzet_opis_3.AutoSize = True
        Me.Osprzet_opis_3.Location = New System.Drawing.Point(100, 93)
        Me.Osprzet_opis_3.Name = "Osprzet_opis_3"
        Me.Osprzet_opis_3.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_3.TabIndex = 19
        Me.Osprzet_opis_3.Text = "Moc silnika:"
        '
        'Osprzet_symbol_3
        '
        Me.Osprzet_symbol_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_3.Location = New System.Drawing.Point(16, 90)
        Me.Osprzet_symbol_3.Name = "Osprzet_symbol_3"
        Me.Osprzet_symbol_3.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_3.TabIndex = 18
        Me.Osprzet_symbol_3.Text = " "
        Me.Osprzet_symbol_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_2
        '
        Me.Osprzet_opis_2.AutoSize = True
        Me.Osprzet_opis_2.Location = New System.Drawing.Point(100, 64)
        Me.Osprzet_opis_2.Name = "Osprzet_opis_2"
        Me.Osprzet_opis_2.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_2.TabIndex = 17
        Me.Osprzet_opis_2.Text = "Moc silnika:"
        '
        'Osprzet_symbol_2
        '
        Me.Osprzet_symbol_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_2.Location = New System.Drawing.Point(16, 61)
        Me.Osprzet_symbol_2.Name = "Osprzet_symbol_2"
        Me.Osprzet_symbol_2.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_2.TabIndex = 16
        Me.Osprzet_symbol_2.Text = " "
        Me.Osprzet_symbol_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Osprzet_opis_1
        '
        Me.Osprzet_opis_1.AutoSize = True
        Me.Osprzet_opis_1.Location = New System.Drawing.Point(100, 37)
        Me.Osprzet_opis_1.Name = "Osprzet_opis_1"
        Me.Osprzet_opis_1.Size = New System.Drawing.Size(63, 13)
        Me.Osprzet_opis_1.TabIndex = 15
        Me.Osprzet_opis_1.Text = "Moc silnika:"
        '
        'Osprzet_symbol_1
        '
        Me.Osprzet_symbol_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Osprzet_symbol_1.Location = New System.Drawing.Point(16, 34)
        Me.Osprzet_symbol_1.Name = "Osprzet_symbol_1"
        Me.Osprzet_symbol_1.Size = New System.Drawing.Size(83, 20)
        Me.Osprzet_symbol_1.TabIndex = 14
        Me.Osprzet_symbol_1.Text = " "
        Me.Osprzet_symbol_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(137, 473)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 13
        Me.Button5.Text = "Powrót"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Time
        '
        Me.Time.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Time.AutoSize = True
        Me.Time.BackColor = System.Drawing.Color.Transparent
        Me.Time.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Time.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Time.Location = New System.Drawing.Point(9, 612)
        Me.Time.Name = "Time"
        Me.Time.Size = New System.Drawing.Size(39, 16)
        Me.Time.TabIndex = 44
        Me.Time.Text = "Time"
        Me.Time.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Time.Visible = False
        '
        'Trial
        '
        Me.Trial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Trial.AutoSize = True
        Me.Trial.BackColor = System.Drawing.Color.Transparent
        Me.Trial.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.Trial.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Trial.Location = New System.Drawing.Point(677, 610)
        Me.Trial.Name = "Trial"
        Me.Trial.Size = New System.Drawing.Size(0, 16)
        Me.Trial.TabIndex = 45
        Me.Trial.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ID
        '
        Me.ID.AutoSize = True
        Me.ID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FALOWNIKIBindingSource, "ID", True))
        Me.ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ID.Location = New System.Drawing.Point(251, 324)
        Me.ID.Name = "ID"
        Me.ID.Size = New System.Drawing.Size(21, 15)
        Me.ID.TabIndex = 48
        Me.ID.Text = "ID"
        '
        'FALOWNIKITableAdapter
        '
        Me.FALOWNIKITableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.FALOWNIKITableAdapter = Me.FALOWNIKITableAdapter
        Me.TableAdapterManager.UpdateOrder = TeldeRia.Fal_LSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(784, 631)
        Me.Controls.Add(Me.ID)
        Me.Controls.Add(Me.Trial)
        Me.Controls.Add(Me.Kontakt)
        Me.Controls.Add(Me.Time)
        Me.Controls.Add(Me.check_zasilanie)
        Me.Controls.Add(Me.FALOWNIKIDataGridView)
        Me.Controls.Add(Me.check_IP)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Linia)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Header_Top)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Osprzet)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.FALOWNIKIBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Program do doboru falowników LS"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.FALOWNIKIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fal_LS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.imgFalowniki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FALOWNIKIDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FALOWNIKIBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FALOWNIKIBindingNavigator.ResumeLayout(False)
        Me.FALOWNIKIBindingNavigator.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Kontakt.ResumeLayout(False)
        Me.Kontakt.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Osprzet.ResumeLayout(False)
        Me.Osprzet.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
