<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Sfoglia = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CB_Clima = New System.Windows.Forms.ComboBox()
        Me.ClimaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NawDataDataSet = New N.A.W.NawDataDataSet()
        Me.CB_Mese = New System.Windows.Forms.ComboBox()
        Me.MesiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CB_Ora = New System.Windows.Forms.ComboBox()
        Me.OreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TB_DurataWarmup = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TB_DurataGara = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TB_moltiplicatore = New System.Windows.Forms.TextBox()
        Me.PB_Calcola = New System.Windows.Forms.Button()
        Me.TB_result = New System.Windows.Forms.RichTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TB_UtimaModifica = New System.Windows.Forms.TextBox()
        Me.CB_Readonly = New System.Windows.Forms.CheckBox()
        Me.TB_FileName = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Pict_piccola = New System.Windows.Forms.PictureBox()
        Me.RTextBoxDescription = New System.Windows.Forms.RichTextBox()
        Me.RTextBoxDescriptionEng = New System.Windows.Forms.RichTextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PB_ImportaDurate = New System.Windows.Forms.Button()
        Me.PB_ImportaGDB = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CB_OraTestDay = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TB_DurataTestDay = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CB_OraPractice1 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TB_DurataPractice1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CB_OraPractice2 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TB_DurataPractice2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CB_OraQualify1 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TB_DurataQualify1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CB_OraQualify2 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TB_DurataQualify2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CB_OraWarmUp = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PB_README = New System.Windows.Forms.Button()
        Me.RTB_Test = New System.Windows.Forms.RichTextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PM_ChangeMode = New System.Windows.Forms.Button()
        Me.PB_Importante = New System.Windows.Forms.Button()
        Me.ClimaTableAdapter = New N.A.W.NawDataDataSetTableAdapters.ClimaTableAdapter()
        Me.OreTableAdapter = New N.A.W.NawDataDataSetTableAdapters.OreTableAdapter()
        Me.TendenzeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TendenzeTableAdapter = New N.A.W.NawDataDataSetTableAdapters.TendenzeTableAdapter()
        Me.MesiTableAdapter = New N.A.W.NawDataDataSetTableAdapters.MesiTableAdapter()
        Me.PB_POLLING = New System.Windows.Forms.Button()
        Me.PB_ImportanteEng = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        CType(Me.ClimaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NawDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MesiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Pict_piccola, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TendenzeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Sfoglia
        '
        Me.Sfoglia.Location = New System.Drawing.Point(10, 58)
        Me.Sfoglia.Name = "Sfoglia"
        Me.Sfoglia.Size = New System.Drawing.Size(75, 23)
        Me.Sfoglia.TabIndex = 0
        Me.Sfoglia.Text = "Browse..."
        Me.Sfoglia.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Weather/Track"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(66, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Month"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(208, 402)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Time"
        '
        'CB_Clima
        '
        Me.CB_Clima.DataSource = Me.ClimaBindingSource
        Me.CB_Clima.DisplayMember = "Clima"
        Me.CB_Clima.FormattingEnabled = True
        Me.CB_Clima.Location = New System.Drawing.Point(121, 25)
        Me.CB_Clima.Name = "CB_Clima"
        Me.CB_Clima.Size = New System.Drawing.Size(138, 21)
        Me.CB_Clima.TabIndex = 8
        Me.CB_Clima.ValueMember = "Clima"
        '
        'ClimaBindingSource
        '
        Me.ClimaBindingSource.DataMember = "Clima"
        Me.ClimaBindingSource.DataSource = Me.NawDataDataSet
        '
        'NawDataDataSet
        '
        Me.NawDataDataSet.DataSetName = "NawDataDataSet"
        Me.NawDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CB_Mese
        '
        Me.CB_Mese.DataSource = Me.MesiBindingSource
        Me.CB_Mese.DisplayMember = "Mese"
        Me.CB_Mese.FormattingEnabled = True
        Me.CB_Mese.Location = New System.Drawing.Point(120, 52)
        Me.CB_Mese.Name = "CB_Mese"
        Me.CB_Mese.Size = New System.Drawing.Size(87, 21)
        Me.CB_Mese.TabIndex = 9
        Me.CB_Mese.ValueMember = "Mese"
        '
        'MesiBindingSource
        '
        Me.MesiBindingSource.DataMember = "Mesi"
        Me.MesiBindingSource.DataSource = Me.NawDataDataSet
        '
        'CB_Ora
        '
        Me.CB_Ora.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.OreBindingSource, "Ore", True))
        Me.CB_Ora.DisplayMember = "Ore"
        Me.CB_Ora.FormattingEnabled = True
        Me.CB_Ora.Location = New System.Drawing.Point(238, 398)
        Me.CB_Ora.Name = "CB_Ora"
        Me.CB_Ora.Size = New System.Drawing.Size(41, 21)
        Me.CB_Ora.TabIndex = 23
        Me.CB_Ora.Text = "11"
        Me.CB_Ora.ValueMember = "Ore"
        '
        'OreBindingSource
        '
        Me.OreBindingSource.DataMember = "Ore"
        Me.OreBindingSource.DataSource = Me.NawDataDataSet
        '
        'TB_DurataWarmup
        '
        Me.TB_DurataWarmup.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "DurataWarmup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TB_DurataWarmup.Location = New System.Drawing.Point(128, 350)
        Me.TB_DurataWarmup.Name = "TB_DurataWarmup"
        Me.TB_DurataWarmup.Size = New System.Drawing.Size(31, 20)
        Me.TB_DurataWarmup.TabIndex = 20
        Me.TB_DurataWarmup.Text = Global.N.A.W.My.MySettings.Default.DurataWarmup
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(75, 401)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Duration"
        '
        'TB_DurataGara
        '
        Me.TB_DurataGara.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "DurataGara", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TB_DurataGara.Location = New System.Drawing.Point(128, 398)
        Me.TB_DurataGara.Name = "TB_DurataGara"
        Me.TB_DurataGara.Size = New System.Drawing.Size(31, 20)
        Me.TB_DurataGara.TabIndex = 22
        Me.TB_DurataGara.Text = Global.N.A.W.My.MySettings.Default.DurataGara
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(331, 401)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Multiplier"
        '
        'TB_moltiplicatore
        '
        Me.TB_moltiplicatore.Location = New System.Drawing.Point(381, 398)
        Me.TB_moltiplicatore.Name = "TB_moltiplicatore"
        Me.TB_moltiplicatore.Size = New System.Drawing.Size(45, 20)
        Me.TB_moltiplicatore.TabIndex = 26
        Me.TB_moltiplicatore.Text = "1"
        '
        'PB_Calcola
        '
        Me.PB_Calcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB_Calcola.Location = New System.Drawing.Point(12, 558)
        Me.PB_Calcola.Name = "PB_Calcola"
        Me.PB_Calcola.Size = New System.Drawing.Size(171, 50)
        Me.PB_Calcola.TabIndex = 20
        Me.PB_Calcola.Text = "Calculate"
        Me.PB_Calcola.UseVisualStyleBackColor = True
        '
        'TB_result
        '
        Me.TB_result.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TB_result.Location = New System.Drawing.Point(185, 45)
        Me.TB_result.Name = "TB_result"
        Me.TB_result.ReadOnly = True
        Me.TB_result.Size = New System.Drawing.Size(173, 481)
        Me.TB_result.TabIndex = 29
        Me.TB_result.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.TB_UtimaModifica)
        Me.GroupBox1.Controls.Add(Me.CB_Readonly)
        Me.GroupBox1.Controls.Add(Me.TB_FileName)
        Me.GroupBox1.Controls.Add(Me.Sfoglia)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(561, 100)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "File Weather.txt"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(117, 64)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 13)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "Last modify"
        '
        'TB_UtimaModifica
        '
        Me.TB_UtimaModifica.BackColor = System.Drawing.SystemColors.Control
        Me.TB_UtimaModifica.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_UtimaModifica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_UtimaModifica.Location = New System.Drawing.Point(202, 64)
        Me.TB_UtimaModifica.Name = "TB_UtimaModifica"
        Me.TB_UtimaModifica.Size = New System.Drawing.Size(251, 13)
        Me.TB_UtimaModifica.TabIndex = 3
        '
        'CB_Readonly
        '
        Me.CB_Readonly.AutoSize = True
        Me.CB_Readonly.Location = New System.Drawing.Point(468, 63)
        Me.CB_Readonly.Name = "CB_Readonly"
        Me.CB_Readonly.Size = New System.Drawing.Size(71, 17)
        Me.CB_Readonly.TabIndex = 2
        Me.CB_Readonly.Text = "Only read"
        Me.CB_Readonly.UseVisualStyleBackColor = True
        '
        'TB_FileName
        '
        Me.TB_FileName.BackColor = System.Drawing.SystemColors.Window
        Me.TB_FileName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "FileName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TB_FileName.Location = New System.Drawing.Point(10, 27)
        Me.TB_FileName.Name = "TB_FileName"
        Me.TB_FileName.Size = New System.Drawing.Size(541, 20)
        Me.TB_FileName.TabIndex = 1
        Me.TB_FileName.Text = Global.N.A.W.My.MySettings.Default.FileName
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Pict_piccola)
        Me.GroupBox2.Controls.Add(Me.RTextBoxDescription)
        Me.GroupBox2.Controls.Add(Me.RTextBoxDescriptionEng)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.CB_OraTestDay)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.TB_DurataTestDay)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.CB_OraPractice1)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.TB_DurataPractice1)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.CB_OraPractice2)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.TB_DurataPractice2)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.CB_OraQualify1)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.TB_DurataQualify1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.CB_OraQualify2)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.TB_DurataQualify2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.CB_OraWarmUp)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.CB_Clima)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.CB_Mese)
        Me.GroupBox2.Controls.Add(Me.TB_moltiplicatore)
        Me.GroupBox2.Controls.Add(Me.CB_Ora)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TB_DurataWarmup)
        Me.GroupBox2.Controls.Add(Me.TB_DurataGara)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 118)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(561, 426)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Options"
        '
        'Pict_piccola
        '
        Me.Pict_piccola.Image = Global.N.A.W.My.Resources.Resources.SL
        Me.Pict_piccola.Location = New System.Drawing.Point(442, 336)
        Me.Pict_piccola.Name = "Pict_piccola"
        Me.Pict_piccola.Size = New System.Drawing.Size(111, 84)
        Me.Pict_piccola.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pict_piccola.TabIndex = 57
        Me.Pict_piccola.TabStop = False
        Me.Pict_piccola.Visible = False
        '
        'RTextBoxDescription
        '
        Me.RTextBoxDescription.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RTextBoxDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTextBoxDescription.ForeColor = System.Drawing.Color.Black
        Me.RTextBoxDescription.Location = New System.Drawing.Point(522, 171)
        Me.RTextBoxDescription.Name = "RTextBoxDescription"
        Me.RTextBoxDescription.Size = New System.Drawing.Size(545, 401)
        Me.RTextBoxDescription.TabIndex = 31
        Me.RTextBoxDescription.Text = resources.GetString("RTextBoxDescription.Text")
        Me.RTextBoxDescription.Visible = False
        '
        'RTextBoxDescriptionEng
        '
        Me.RTextBoxDescriptionEng.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RTextBoxDescriptionEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTextBoxDescriptionEng.ForeColor = System.Drawing.Color.Black
        Me.RTextBoxDescriptionEng.Location = New System.Drawing.Point(453, 296)
        Me.RTextBoxDescriptionEng.Name = "RTextBoxDescriptionEng"
        Me.RTextBoxDescriptionEng.Size = New System.Drawing.Size(545, 401)
        Me.RTextBoxDescriptionEng.TabIndex = 58
        Me.RTextBoxDescriptionEng.Text = resources.GetString("RTextBoxDescriptionEng.Text")
        Me.RTextBoxDescriptionEng.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Location = New System.Drawing.Point(387, 338)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(129, 17)
        Me.CheckBox1.TabIndex = 24
        Me.CheckBox1.Text = "WarmUp as race start"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PB_ImportaDurate)
        Me.GroupBox3.Controls.Add(Me.PB_ImportaGDB)
        Me.GroupBox3.Location = New System.Drawing.Point(375, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(176, 101)
        Me.GroupBox3.TabIndex = 55
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tools"
        '
        'PB_ImportaDurate
        '
        Me.PB_ImportaDurate.Location = New System.Drawing.Point(13, 53)
        Me.PB_ImportaDurate.Name = "PB_ImportaDurate"
        Me.PB_ImportaDurate.Size = New System.Drawing.Size(151, 35)
        Me.PB_ImportaDurate.TabIndex = 29
        Me.PB_ImportaDurate.Text = "Import duration from DedicatedServer.ini"
        Me.PB_ImportaDurate.UseVisualStyleBackColor = True
        '
        'PB_ImportaGDB
        '
        Me.PB_ImportaGDB.Location = New System.Drawing.Point(13, 23)
        Me.PB_ImportaGDB.Name = "PB_ImportaGDB"
        Me.PB_ImportaGDB.Size = New System.Drawing.Size(151, 23)
        Me.PB_ImportaGDB.TabIndex = 28
        Me.PB_ImportaGDB.Text = "Import times from .GDB"
        Me.PB_ImportaGDB.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(27, 95)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 13)
        Me.Label18.TabIndex = 54
        Me.Label18.Text = "Test Day"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(208, 111)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 13)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "Time"
        '
        'CB_OraTestDay
        '
        Me.CB_OraTestDay.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "OraTestDay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CB_OraTestDay.DisplayMember = "Ore"
        Me.CB_OraTestDay.FormattingEnabled = True
        Me.CB_OraTestDay.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CB_OraTestDay.Location = New System.Drawing.Point(238, 107)
        Me.CB_OraTestDay.Name = "CB_OraTestDay"
        Me.CB_OraTestDay.Size = New System.Drawing.Size(41, 21)
        Me.CB_OraTestDay.TabIndex = 11
        Me.CB_OraTestDay.Text = Global.N.A.W.My.MySettings.Default.OraTestDay
        Me.CB_OraTestDay.ValueMember = "Ore"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(75, 111)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 13)
        Me.Label20.TabIndex = 53
        Me.Label20.Text = "Duration"
        '
        'TB_DurataTestDay
        '
        Me.TB_DurataTestDay.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "DurataTestDay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TB_DurataTestDay.Location = New System.Drawing.Point(128, 108)
        Me.TB_DurataTestDay.Name = "TB_DurataTestDay"
        Me.TB_DurataTestDay.Size = New System.Drawing.Size(31, 20)
        Me.TB_DurataTestDay.TabIndex = 10
        Me.TB_DurataTestDay.Text = Global.N.A.W.My.MySettings.Default.DurataTestDay
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(27, 144)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 13)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "Practice 1"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(208, 160)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 13)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = "Time"
        '
        'CB_OraPractice1
        '
        Me.CB_OraPractice1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "OraPractice1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CB_OraPractice1.DisplayMember = "Ore"
        Me.CB_OraPractice1.FormattingEnabled = True
        Me.CB_OraPractice1.Location = New System.Drawing.Point(238, 156)
        Me.CB_OraPractice1.Name = "CB_OraPractice1"
        Me.CB_OraPractice1.Size = New System.Drawing.Size(41, 21)
        Me.CB_OraPractice1.TabIndex = 13
        Me.CB_OraPractice1.Text = Global.N.A.W.My.MySettings.Default.OraPractice1
        Me.CB_OraPractice1.ValueMember = "Ore"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(75, 160)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 13)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "Duration"
        '
        'TB_DurataPractice1
        '
        Me.TB_DurataPractice1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "DurataPractice1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TB_DurataPractice1.Location = New System.Drawing.Point(128, 157)
        Me.TB_DurataPractice1.Name = "TB_DurataPractice1"
        Me.TB_DurataPractice1.Size = New System.Drawing.Size(31, 20)
        Me.TB_DurataPractice1.TabIndex = 12
        Me.TB_DurataPractice1.Text = Global.N.A.W.My.MySettings.Default.DurataPractice1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(27, 192)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(65, 13)
        Me.Label24.TabIndex = 44
        Me.Label24.Text = "Practice 2"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(208, 208)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 13)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "Time"
        '
        'CB_OraPractice2
        '
        Me.CB_OraPractice2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "OraPractice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CB_OraPractice2.DisplayMember = "Ore"
        Me.CB_OraPractice2.FormattingEnabled = True
        Me.CB_OraPractice2.Location = New System.Drawing.Point(238, 204)
        Me.CB_OraPractice2.Name = "CB_OraPractice2"
        Me.CB_OraPractice2.Size = New System.Drawing.Size(41, 21)
        Me.CB_OraPractice2.TabIndex = 15
        Me.CB_OraPractice2.Text = Global.N.A.W.My.MySettings.Default.OraPractice2
        Me.CB_OraPractice2.ValueMember = "Ore"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(75, 208)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(47, 13)
        Me.Label26.TabIndex = 43
        Me.Label26.Text = "Duration"
        '
        'TB_DurataPractice2
        '
        Me.TB_DurataPractice2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "DurataPractice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TB_DurataPractice2.Location = New System.Drawing.Point(128, 205)
        Me.TB_DurataPractice2.Name = "TB_DurataPractice2"
        Me.TB_DurataPractice2.Size = New System.Drawing.Size(31, 20)
        Me.TB_DurataPractice2.TabIndex = 14
        Me.TB_DurataPractice2.Text = Global.N.A.W.My.MySettings.Default.DurataPractice2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(27, 241)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(57, 13)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "Qualify 1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(208, 257)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "Time"
        '
        'CB_OraQualify1
        '
        Me.CB_OraQualify1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "OraQualify1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CB_OraQualify1.DisplayMember = "Ore"
        Me.CB_OraQualify1.FormattingEnabled = True
        Me.CB_OraQualify1.Location = New System.Drawing.Point(238, 253)
        Me.CB_OraQualify1.Name = "CB_OraQualify1"
        Me.CB_OraQualify1.Size = New System.Drawing.Size(41, 21)
        Me.CB_OraQualify1.TabIndex = 17
        Me.CB_OraQualify1.Text = Global.N.A.W.My.MySettings.Default.OraQualify1
        Me.CB_OraQualify1.ValueMember = "Ore"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(75, 257)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 13)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Duration"
        '
        'TB_DurataQualify1
        '
        Me.TB_DurataQualify1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "DurataQualify1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TB_DurataQualify1.Location = New System.Drawing.Point(128, 254)
        Me.TB_DurataQualify1.Name = "TB_DurataQualify1"
        Me.TB_DurataQualify1.Size = New System.Drawing.Size(31, 20)
        Me.TB_DurataQualify1.TabIndex = 16
        Me.TB_DurataQualify1.Text = Global.N.A.W.My.MySettings.Default.DurataQualify1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(27, 288)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 13)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "Qualify2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(208, 304)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 13)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Time"
        '
        'CB_OraQualify2
        '
        Me.CB_OraQualify2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "OraQualify2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CB_OraQualify2.DisplayMember = "Ore"
        Me.CB_OraQualify2.FormattingEnabled = True
        Me.CB_OraQualify2.Location = New System.Drawing.Point(238, 300)
        Me.CB_OraQualify2.Name = "CB_OraQualify2"
        Me.CB_OraQualify2.Size = New System.Drawing.Size(41, 21)
        Me.CB_OraQualify2.TabIndex = 19
        Me.CB_OraQualify2.Text = Global.N.A.W.My.MySettings.Default.OraQualify2
        Me.CB_OraQualify2.ValueMember = "Ore"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(75, 304)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Duration"
        '
        'TB_DurataQualify2
        '
        Me.TB_DurataQualify2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "DurataQualify2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TB_DurataQualify2.Location = New System.Drawing.Point(128, 301)
        Me.TB_DurataQualify2.Name = "TB_DurataQualify2"
        Me.TB_DurataQualify2.Size = New System.Drawing.Size(31, 20)
        Me.TB_DurataQualify2.TabIndex = 18
        Me.TB_DurataQualify2.Text = Global.N.A.W.My.MySettings.Default.DurataQualify2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(27, 337)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Warmup"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(208, 353)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 13)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Time"
        '
        'CB_OraWarmUp
        '
        Me.CB_OraWarmUp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.N.A.W.My.MySettings.Default, "OraWarmup", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CB_OraWarmUp.DisplayMember = "Ore"
        Me.CB_OraWarmUp.FormattingEnabled = True
        Me.CB_OraWarmUp.Location = New System.Drawing.Point(238, 349)
        Me.CB_OraWarmUp.Name = "CB_OraWarmUp"
        Me.CB_OraWarmUp.Size = New System.Drawing.Size(41, 21)
        Me.CB_OraWarmUp.TabIndex = 21
        Me.CB_OraWarmUp.Text = Global.N.A.W.My.MySettings.Default.OraWarmup
        Me.CB_OraWarmUp.ValueMember = "Ore"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(75, 353)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Duration"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(27, 384)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Race"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.N.A.W.My.Resources.Resources.SL
        Me.PictureBox1.Location = New System.Drawing.Point(324, 139)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(212, 157)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 56
        Me.PictureBox1.TabStop = False
        '
        'PB_README
        '
        Me.PB_README.Location = New System.Drawing.Point(336, 558)
        Me.PB_README.Name = "PB_README"
        Me.PB_README.Size = New System.Drawing.Size(75, 50)
        Me.PB_README.TabIndex = 27
        Me.PB_README.Text = "ReadMe"
        Me.PB_README.UseVisualStyleBackColor = True
        '
        'RTB_Test
        '
        Me.RTB_Test.BackColor = System.Drawing.SystemColors.Control
        Me.RTB_Test.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RTB_Test.Location = New System.Drawing.Point(7, 45)
        Me.RTB_Test.Name = "RTB_Test"
        Me.RTB_Test.ReadOnly = True
        Me.RTB_Test.Size = New System.Drawing.Size(173, 481)
        Me.RTB_Test.TabIndex = 28
        Me.RTB_Test.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.RTB_Test)
        Me.GroupBox4.Controls.Add(Me.TB_result)
        Me.GroupBox4.Location = New System.Drawing.Point(584, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(366, 532)
        Me.GroupBox4.TabIndex = 29
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Results"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(182, 29)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(84, 13)
        Me.Label27.TabIndex = 30
        Me.Label27.Text = "Complete output"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 13)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Sessions starts"
        '
        'PM_ChangeMode
        '
        Me.PM_ChangeMode.Location = New System.Drawing.Point(498, 558)
        Me.PM_ChangeMode.Name = "PM_ChangeMode"
        Me.PM_ChangeMode.Size = New System.Drawing.Size(75, 50)
        Me.PM_ChangeMode.TabIndex = 57
        Me.PM_ChangeMode.Text = "View mode"
        Me.PM_ChangeMode.UseVisualStyleBackColor = True
        '
        'PB_Importante
        '
        Me.PB_Importante.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PB_Importante.Location = New System.Drawing.Point(417, 584)
        Me.PB_Importante.Name = "PB_Importante"
        Me.PB_Importante.Size = New System.Drawing.Size(75, 24)
        Me.PB_Importante.TabIndex = 58
        Me.PB_Importante.Text = "Importante!"
        Me.PB_Importante.UseVisualStyleBackColor = False
        '
        'ClimaTableAdapter
        '
        Me.ClimaTableAdapter.ClearBeforeFill = True
        '
        'OreTableAdapter
        '
        Me.OreTableAdapter.ClearBeforeFill = True
        '
        'TendenzeBindingSource
        '
        Me.TendenzeBindingSource.DataMember = "Tendenze"
        Me.TendenzeBindingSource.DataSource = Me.NawDataDataSet
        '
        'TendenzeTableAdapter
        '
        Me.TendenzeTableAdapter.ClearBeforeFill = True
        '
        'MesiTableAdapter
        '
        Me.MesiTableAdapter.ClearBeforeFill = True
        '
        'PB_POLLING
        '
        Me.PB_POLLING.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PB_POLLING.Location = New System.Drawing.Point(189, 558)
        Me.PB_POLLING.Name = "PB_POLLING"
        Me.PB_POLLING.Size = New System.Drawing.Size(141, 50)
        Me.PB_POLLING.TabIndex = 59
        Me.PB_POLLING.Text = "Polling"
        Me.PB_POLLING.UseVisualStyleBackColor = True
        '
        'PB_ImportanteEng
        '
        Me.PB_ImportanteEng.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PB_ImportanteEng.Location = New System.Drawing.Point(417, 558)
        Me.PB_ImportanteEng.Name = "PB_ImportanteEng"
        Me.PB_ImportanteEng.Size = New System.Drawing.Size(75, 23)
        Me.PB_ImportanteEng.TabIndex = 60
        Me.PB_ImportanteEng.Text = "Important!"
        Me.PB_ImportanteEng.UseVisualStyleBackColor = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipText = "N.A.W."
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "N.A.W."
        Me.NotifyIcon1.Visible = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(962, 629)
        Me.Controls.Add(Me.PB_ImportanteEng)
        Me.Controls.Add(Me.PB_POLLING)
        Me.Controls.Add(Me.PB_Importante)
        Me.Controls.Add(Me.PM_ChangeMode)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.PB_README)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PB_Calcola)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(970, 663)
        Me.Name = "Form2"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "GTR2 - New Advanced Weather v1.2.1"
        CType(Me.ClimaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NawDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MesiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClimaBindingSource.Sort = "Clima"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Pict_piccola, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.TendenzeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Sfoglia As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CB_Clima As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Mese As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Ora As System.Windows.Forms.ComboBox
    Friend WithEvents TB_DurataWarmup As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TB_DurataGara As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TB_moltiplicatore As System.Windows.Forms.TextBox
    Friend WithEvents PB_Calcola As System.Windows.Forms.Button
    Friend WithEvents NawDataDataSet As N.A.W.NawDataDataSet
    Friend WithEvents ClimaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClimaTableAdapter As N.A.W.NawDataDataSetTableAdapters.ClimaTableAdapter
    Friend WithEvents OreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OreTableAdapter As N.A.W.NawDataDataSetTableAdapters.OreTableAdapter
    Friend WithEvents TendenzeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TendenzeTableAdapter As N.A.W.NawDataDataSetTableAdapters.TendenzeTableAdapter
    Friend WithEvents TB_result As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_Readonly As System.Windows.Forms.CheckBox
    Friend WithEvents MesiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MesiTableAdapter As N.A.W.NawDataDataSetTableAdapters.MesiTableAdapter
    Friend WithEvents TB_FileName As System.Windows.Forms.TextBox
    Friend WithEvents PB_README As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CB_OraTestDay As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TB_DurataTestDay As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CB_OraPractice1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TB_DurataPractice1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CB_OraPractice2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TB_DurataPractice2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CB_OraQualify1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TB_DurataQualify1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CB_OraQualify2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TB_DurataQualify2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CB_OraWarmUp As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PB_ImportaDurate As System.Windows.Forms.Button
    Friend WithEvents PB_ImportaGDB As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RTB_Test As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PM_ChangeMode As System.Windows.Forms.Button
    Friend WithEvents TB_UtimaModifica As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents RTextBoxDescription As System.Windows.Forms.RichTextBox
    Friend WithEvents PB_Importante As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pict_piccola As System.Windows.Forms.PictureBox
    Friend WithEvents PB_POLLING As System.Windows.Forms.Button
    Friend WithEvents RTextBoxDescriptionEng As System.Windows.Forms.RichTextBox
    Friend WithEvents PB_ImportanteEng As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon

End Class
