<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrehMat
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
        Dim ID_MaterialuLabel As System.Windows.Forms.Label
        Dim ID_Merna_JedLabel As System.Windows.Forms.Label
        Dim Nazev_MatLabel As System.Windows.Forms.Label
        Dim Mnoz_Do_PalLabel As System.Windows.Forms.Label
        Dim Mnoz_PojLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvPalety = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblPaletyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblMaterialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsData = New Dilna2015.dsData()
        Me.dgvMaterial = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnZavrit = New System.Windows.Forms.Button()
        Me.pnlComp = New System.Windows.Forms.Panel()
        Me.pnlCelkem = New System.Windows.Forms.Panel()
        Me.tbCelkoveMnozstvi = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbMnozPoj = New System.Windows.Forms.TextBox()
        Me.tbMaxDoPal = New System.Windows.Forms.TextBox()
        Me.tbNazevMat = New System.Windows.Forms.TextBox()
        Me.cmbMerna = New System.Windows.Forms.ComboBox()
        Me.TblMerneJednotkyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbCisloMat = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.gbRadit = New System.Windows.Forms.GroupBox()
        Me.rbRaditNazevMat = New System.Windows.Forms.RadioButton()
        Me.rbRaditCisloMat = New System.Windows.Forms.RadioButton()
        Me.pnlHledej = New System.Windows.Forms.Panel()
        Me.btnHledej = New System.Windows.Forms.Button()
        Me.btnPosledni = New System.Windows.Forms.Button()
        Me.btnPrvni = New System.Windows.Forms.Button()
        Me.TblMaterialTableAdapter = New Dilna2015.dsDataTableAdapters.tblMaterialTableAdapter()
        Me.TableAdapterManager = New Dilna2015.dsDataTableAdapters.TableAdapterManager()
        Me.TblPaletyTableAdapter = New Dilna2015.dsDataTableAdapters.tblPaletyTableAdapter()
        Me.TblMerneJednotkyTableAdapter = New Dilna2015.dsDataTableAdapters.tblMerneJednotkyTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pnlOvladani = New System.Windows.Forms.Panel()
        Me.btnOdstranit = New System.Windows.Forms.Button()
        Me.btnZmenit = New System.Windows.Forms.Button()
        Me.btnVlozit = New System.Windows.Forms.Button()
        Me.pnlUkladani = New System.Windows.Forms.Panel()
        Me.btnUlozit = New System.Windows.Forms.Button()
        Me.btnVratit = New System.Windows.Forms.Button()
        Me.tbKomentar = New System.Windows.Forms.TextBox()
        ID_MaterialuLabel = New System.Windows.Forms.Label()
        ID_Merna_JedLabel = New System.Windows.Forms.Label()
        Nazev_MatLabel = New System.Windows.Forms.Label()
        Mnoz_Do_PalLabel = New System.Windows.Forms.Label()
        Mnoz_PojLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgvPalety, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPaletyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblMaterialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlComp.SuspendLayout()
        Me.pnlCelkem.SuspendLayout()
        CType(Me.TblMerneJednotkyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.gbRadit.SuspendLayout()
        Me.pnlHledej.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlOvladani.SuspendLayout()
        Me.pnlUkladani.SuspendLayout()
        Me.SuspendLayout()
        '
        'ID_MaterialuLabel
        '
        ID_MaterialuLabel.AutoSize = True
        ID_MaterialuLabel.Location = New System.Drawing.Point(9, 16)
        ID_MaterialuLabel.Name = "ID_MaterialuLabel"
        ID_MaterialuLabel.Size = New System.Drawing.Size(79, 13)
        ID_MaterialuLabel.TabIndex = 0
        ID_MaterialuLabel.Text = "Číslo materiálu:"
        '
        'ID_Merna_JedLabel
        '
        ID_Merna_JedLabel.AutoSize = True
        ID_Merna_JedLabel.Location = New System.Drawing.Point(129, 16)
        ID_Merna_JedLabel.Name = "ID_Merna_JedLabel"
        ID_Merna_JedLabel.Size = New System.Drawing.Size(84, 13)
        ID_Merna_JedLabel.TabIndex = 2
        ID_Merna_JedLabel.Text = "Měrná jednotka:"
        '
        'Nazev_MatLabel
        '
        Nazev_MatLabel.AutoSize = True
        Nazev_MatLabel.Location = New System.Drawing.Point(9, 63)
        Nazev_MatLabel.Name = "Nazev_MatLabel"
        Nazev_MatLabel.Size = New System.Drawing.Size(86, 13)
        Nazev_MatLabel.TabIndex = 4
        Nazev_MatLabel.Text = "Název materiálu:"
        '
        'Mnoz_Do_PalLabel
        '
        Mnoz_Do_PalLabel.AutoSize = True
        Mnoz_Do_PalLabel.Location = New System.Drawing.Point(9, 110)
        Mnoz_Do_PalLabel.Name = "Mnoz_Do_PalLabel"
        Mnoz_Do_PalLabel.Size = New System.Drawing.Size(145, 13)
        Mnoz_Do_PalLabel.TabIndex = 6
        Mnoz_Do_PalLabel.Text = "Maximální množství v paletě:"
        '
        'Mnoz_PojLabel
        '
        Mnoz_PojLabel.AutoSize = True
        Mnoz_PojLabel.Location = New System.Drawing.Point(9, 157)
        Mnoz_PojLabel.Name = "Mnoz_PojLabel"
        Mnoz_PojLabel.Size = New System.Drawing.Size(101, 13)
        Mnoz_PojLabel.TabIndex = 8
        Mnoz_PojLabel.Text = "Minimální množství:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.dgvPalety, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.dgvMaterial, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnZavrit, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlComp, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tbKomentar, 2, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(704, 450)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'dgvPalety
        '
        Me.dgvPalety.AllowUserToAddRows = False
        Me.dgvPalety.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvPalety.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvPalety.AutoGenerateColumns = False
        Me.dgvPalety.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvPalety.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPalety.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.dgvPalety.DataSource = Me.TblPaletyBindingSource
        Me.dgvPalety.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPalety.Location = New System.Drawing.Point(471, 3)
        Me.dgvPalety.MultiSelect = False
        Me.dgvPalety.Name = "dgvPalety"
        Me.dgvPalety.ReadOnly = True
        Me.dgvPalety.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPalety.Size = New System.Drawing.Size(230, 291)
        Me.dgvPalety.TabIndex = 2
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ID_Palety"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Číslo palety"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ID_Typ_Palety"
        Me.DataGridViewTextBoxColumn9.HeaderText = "ID_Typ_Palety"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ID_Stav_Pa"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ID_Stav_Pa"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Adr_Ulo"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Adresa"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ID_Materialu"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ID_Materialu"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Mnoz_Pa"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Množství"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Koment"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Koment"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'TblPaletyBindingSource
        '
        Me.TblPaletyBindingSource.DataMember = "FK_tblPalety_To_tblMaterial"
        Me.TblPaletyBindingSource.DataSource = Me.TblMaterialBindingSource
        '
        'TblMaterialBindingSource
        '
        Me.TblMaterialBindingSource.DataMember = "tblMaterial"
        Me.TblMaterialBindingSource.DataSource = Me.DsData
        '
        'DsData
        '
        Me.DsData.DataSetName = "dsData"
        Me.DsData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dgvMaterial
        '
        Me.dgvMaterial.AllowUserToAddRows = False
        Me.dgvMaterial.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgvMaterial.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvMaterial.AutoGenerateColumns = False
        Me.dgvMaterial.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvMaterial.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMaterial.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.dgvMaterial.DataSource = Me.TblMaterialBindingSource
        Me.dgvMaterial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMaterial.Location = New System.Drawing.Point(237, 3)
        Me.dgvMaterial.MultiSelect = False
        Me.dgvMaterial.Name = "dgvMaterial"
        Me.dgvMaterial.ReadOnly = True
        Me.dgvMaterial.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMaterial.Size = New System.Drawing.Size(228, 291)
        Me.dgvMaterial.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID_Materialu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Číslo materiálu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Nazev_Mat"
        Me.DataGridViewTextBoxColumn2.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Název materiálu"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ID_Merna_Jed"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ID_Merna_Jed"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Mnoz_Poj"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Mnoz_Poj"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Mnoz_Do_Pal"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Mnoz_Do_Pal"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Koment"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Koment"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'btnZavrit
        '
        Me.btnZavrit.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnZavrit.Location = New System.Drawing.Point(626, 427)
        Me.btnZavrit.Name = "btnZavrit"
        Me.btnZavrit.Size = New System.Drawing.Size(75, 20)
        Me.btnZavrit.TabIndex = 0
        Me.btnZavrit.Text = "Zavřít"
        Me.btnZavrit.UseVisualStyleBackColor = True
        '
        'pnlComp
        '
        Me.pnlComp.AutoScroll = True
        Me.pnlComp.Controls.Add(Me.pnlCelkem)
        Me.pnlComp.Controls.Add(Mnoz_PojLabel)
        Me.pnlComp.Controls.Add(Me.tbMnozPoj)
        Me.pnlComp.Controls.Add(Mnoz_Do_PalLabel)
        Me.pnlComp.Controls.Add(Me.tbMaxDoPal)
        Me.pnlComp.Controls.Add(Nazev_MatLabel)
        Me.pnlComp.Controls.Add(Me.tbNazevMat)
        Me.pnlComp.Controls.Add(ID_Merna_JedLabel)
        Me.pnlComp.Controls.Add(Me.cmbMerna)
        Me.pnlComp.Controls.Add(ID_MaterialuLabel)
        Me.pnlComp.Controls.Add(Me.tbCisloMat)
        Me.pnlComp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlComp.Enabled = False
        Me.pnlComp.Location = New System.Drawing.Point(3, 3)
        Me.pnlComp.Name = "pnlComp"
        Me.pnlComp.Size = New System.Drawing.Size(228, 291)
        Me.pnlComp.TabIndex = 3
        '
        'pnlCelkem
        '
        Me.pnlCelkem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pnlCelkem.Controls.Add(Me.tbCelkoveMnozstvi)
        Me.pnlCelkem.Controls.Add(Me.Label1)
        Me.pnlCelkem.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlCelkem.Enabled = False
        Me.pnlCelkem.Location = New System.Drawing.Point(0, 239)
        Me.pnlCelkem.Name = "pnlCelkem"
        Me.pnlCelkem.Size = New System.Drawing.Size(228, 52)
        Me.pnlCelkem.TabIndex = 10
        '
        'tbCelkoveMnozstvi
        '
        Me.tbCelkoveMnozstvi.Location = New System.Drawing.Point(12, 20)
        Me.tbCelkoveMnozstvi.Name = "tbCelkoveMnozstvi"
        Me.tbCelkoveMnozstvi.Size = New System.Drawing.Size(207, 20)
        Me.tbCelkoveMnozstvi.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Celkové množství:"
        '
        'tbMnozPoj
        '
        Me.tbMnozPoj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaterialBindingSource, "Mnoz_Poj", True))
        Me.tbMnozPoj.Location = New System.Drawing.Point(12, 173)
        Me.tbMnozPoj.Name = "tbMnozPoj"
        Me.tbMnozPoj.Size = New System.Drawing.Size(207, 20)
        Me.tbMnozPoj.TabIndex = 9
        '
        'tbMaxDoPal
        '
        Me.tbMaxDoPal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaterialBindingSource, "Mnoz_Do_Pal", True))
        Me.tbMaxDoPal.Location = New System.Drawing.Point(12, 126)
        Me.tbMaxDoPal.Name = "tbMaxDoPal"
        Me.tbMaxDoPal.Size = New System.Drawing.Size(207, 20)
        Me.tbMaxDoPal.TabIndex = 7
        '
        'tbNazevMat
        '
        Me.tbNazevMat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaterialBindingSource, "Nazev_Mat", True))
        Me.tbNazevMat.Location = New System.Drawing.Point(12, 79)
        Me.tbNazevMat.Name = "tbNazevMat"
        Me.tbNazevMat.Size = New System.Drawing.Size(207, 20)
        Me.tbNazevMat.TabIndex = 5
        '
        'cmbMerna
        '
        Me.cmbMerna.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblMaterialBindingSource, "ID_Merna_Jed", True))
        Me.cmbMerna.DataSource = Me.TblMerneJednotkyBindingSource
        Me.cmbMerna.DisplayMember = "Popis"
        Me.cmbMerna.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMerna.FormattingEnabled = True
        Me.cmbMerna.Location = New System.Drawing.Point(132, 31)
        Me.cmbMerna.Name = "cmbMerna"
        Me.cmbMerna.Size = New System.Drawing.Size(87, 21)
        Me.cmbMerna.TabIndex = 3
        Me.cmbMerna.ValueMember = "ID_Merna_Jed"
        '
        'TblMerneJednotkyBindingSource
        '
        Me.TblMerneJednotkyBindingSource.DataMember = "tblMerneJednotky"
        Me.TblMerneJednotkyBindingSource.DataSource = Me.DsData
        '
        'tbCisloMat
        '
        Me.tbCisloMat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaterialBindingSource, "ID_Materialu", True))
        Me.tbCisloMat.Enabled = False
        Me.tbCisloMat.Location = New System.Drawing.Point(12, 32)
        Me.tbCisloMat.Name = "tbCisloMat"
        Me.tbCisloMat.Size = New System.Drawing.Size(100, 20)
        Me.tbCisloMat.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.gbRadit)
        Me.Panel1.Controls.Add(Me.pnlHledej)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 300)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(228, 121)
        Me.Panel1.TabIndex = 5
        '
        'gbRadit
        '
        Me.gbRadit.BackColor = System.Drawing.Color.Linen
        Me.gbRadit.Controls.Add(Me.rbRaditNazevMat)
        Me.gbRadit.Controls.Add(Me.rbRaditCisloMat)
        Me.gbRadit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gbRadit.Location = New System.Drawing.Point(0, 53)
        Me.gbRadit.Name = "gbRadit"
        Me.gbRadit.Size = New System.Drawing.Size(228, 68)
        Me.gbRadit.TabIndex = 5
        Me.gbRadit.TabStop = False
        Me.gbRadit.Text = "Řadit dle"
        '
        'rbRaditNazevMat
        '
        Me.rbRaditNazevMat.AutoSize = True
        Me.rbRaditNazevMat.Location = New System.Drawing.Point(60, 42)
        Me.rbRaditNazevMat.Name = "rbRaditNazevMat"
        Me.rbRaditNazevMat.Size = New System.Drawing.Size(101, 17)
        Me.rbRaditNazevMat.TabIndex = 1
        Me.rbRaditNazevMat.Text = "Názvu materiálu"
        Me.rbRaditNazevMat.UseVisualStyleBackColor = True
        '
        'rbRaditCisloMat
        '
        Me.rbRaditCisloMat.AutoSize = True
        Me.rbRaditCisloMat.Checked = True
        Me.rbRaditCisloMat.Location = New System.Drawing.Point(60, 19)
        Me.rbRaditCisloMat.Name = "rbRaditCisloMat"
        Me.rbRaditCisloMat.Size = New System.Drawing.Size(94, 17)
        Me.rbRaditCisloMat.TabIndex = 0
        Me.rbRaditCisloMat.TabStop = True
        Me.rbRaditCisloMat.Text = "Čísla materiálu"
        Me.rbRaditCisloMat.UseVisualStyleBackColor = True
        '
        'pnlHledej
        '
        Me.pnlHledej.BackColor = System.Drawing.Color.SteelBlue
        Me.pnlHledej.Controls.Add(Me.btnHledej)
        Me.pnlHledej.Controls.Add(Me.btnPosledni)
        Me.pnlHledej.Controls.Add(Me.btnPrvni)
        Me.pnlHledej.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHledej.Location = New System.Drawing.Point(0, 0)
        Me.pnlHledej.Name = "pnlHledej"
        Me.pnlHledej.Size = New System.Drawing.Size(228, 31)
        Me.pnlHledej.TabIndex = 4
        '
        'btnHledej
        '
        Me.btnHledej.Location = New System.Drawing.Point(153, 3)
        Me.btnHledej.Name = "btnHledej"
        Me.btnHledej.Size = New System.Drawing.Size(70, 23)
        Me.btnHledej.TabIndex = 2
        Me.btnHledej.Text = "Hledej"
        Me.btnHledej.UseVisualStyleBackColor = True
        '
        'btnPosledni
        '
        Me.btnPosledni.Location = New System.Drawing.Point(78, 3)
        Me.btnPosledni.Name = "btnPosledni"
        Me.btnPosledni.Size = New System.Drawing.Size(70, 23)
        Me.btnPosledni.TabIndex = 1
        Me.btnPosledni.Text = "Poslední"
        Me.btnPosledni.UseVisualStyleBackColor = True
        '
        'btnPrvni
        '
        Me.btnPrvni.Location = New System.Drawing.Point(3, 3)
        Me.btnPrvni.Name = "btnPrvni"
        Me.btnPrvni.Size = New System.Drawing.Size(70, 23)
        Me.btnPrvni.TabIndex = 0
        Me.btnPrvni.Text = "První"
        Me.btnPrvni.UseVisualStyleBackColor = True
        '
        'TblMaterialTableAdapter
        '
        Me.TblMaterialTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblMaterialTableAdapter = Me.TblMaterialTableAdapter
        Me.TableAdapterManager.tblMerneJednotkyTableAdapter = Nothing
        Me.TableAdapterManager.tblPaletyTableAdapter = Me.TblPaletyTableAdapter
        Me.TableAdapterManager.tblStavyPaletTableAdapter = Nothing
        Me.TableAdapterManager.tblTypyPaletTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Dilna2015.dsDataTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblPaletyTableAdapter
        '
        Me.TblPaletyTableAdapter.ClearBeforeFill = True
        '
        'TblMerneJednotkyTableAdapter
        '
        Me.TblMerneJednotkyTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.pnlUkladani)
        Me.Panel2.Controls.Add(Me.pnlOvladani)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(237, 300)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(228, 121)
        Me.Panel2.TabIndex = 6
        '
        'pnlOvladani
        '
        Me.pnlOvladani.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pnlOvladani.Controls.Add(Me.btnOdstranit)
        Me.pnlOvladani.Controls.Add(Me.btnZmenit)
        Me.pnlOvladani.Controls.Add(Me.btnVlozit)
        Me.pnlOvladani.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlOvladani.Location = New System.Drawing.Point(0, 0)
        Me.pnlOvladani.Name = "pnlOvladani"
        Me.pnlOvladani.Size = New System.Drawing.Size(228, 31)
        Me.pnlOvladani.TabIndex = 5
        '
        'btnOdstranit
        '
        Me.btnOdstranit.Location = New System.Drawing.Point(153, 3)
        Me.btnOdstranit.Name = "btnOdstranit"
        Me.btnOdstranit.Size = New System.Drawing.Size(70, 23)
        Me.btnOdstranit.TabIndex = 2
        Me.btnOdstranit.Text = "Odstranit"
        Me.btnOdstranit.UseVisualStyleBackColor = True
        '
        'btnZmenit
        '
        Me.btnZmenit.Location = New System.Drawing.Point(78, 3)
        Me.btnZmenit.Name = "btnZmenit"
        Me.btnZmenit.Size = New System.Drawing.Size(70, 23)
        Me.btnZmenit.TabIndex = 1
        Me.btnZmenit.Text = "Změnit"
        Me.btnZmenit.UseVisualStyleBackColor = True
        '
        'btnVlozit
        '
        Me.btnVlozit.Location = New System.Drawing.Point(3, 3)
        Me.btnVlozit.Name = "btnVlozit"
        Me.btnVlozit.Size = New System.Drawing.Size(70, 23)
        Me.btnVlozit.TabIndex = 0
        Me.btnVlozit.Text = "Vložit"
        Me.btnVlozit.UseVisualStyleBackColor = True
        '
        'pnlUkladani
        '
        Me.pnlUkladani.BackColor = System.Drawing.Color.PapayaWhip
        Me.pnlUkladani.Controls.Add(Me.btnVratit)
        Me.pnlUkladani.Controls.Add(Me.btnUlozit)
        Me.pnlUkladani.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlUkladani.Enabled = False
        Me.pnlUkladani.Location = New System.Drawing.Point(0, 47)
        Me.pnlUkladani.Name = "pnlUkladani"
        Me.pnlUkladani.Size = New System.Drawing.Size(228, 74)
        Me.pnlUkladani.TabIndex = 6
        '
        'btnUlozit
        '
        Me.btnUlozit.Location = New System.Drawing.Point(25, 25)
        Me.btnUlozit.Name = "btnUlozit"
        Me.btnUlozit.Size = New System.Drawing.Size(75, 23)
        Me.btnUlozit.TabIndex = 0
        Me.btnUlozit.Text = "Uložit"
        Me.btnUlozit.UseVisualStyleBackColor = True
        '
        'btnVratit
        '
        Me.btnVratit.Location = New System.Drawing.Point(128, 25)
        Me.btnVratit.Name = "btnVratit"
        Me.btnVratit.Size = New System.Drawing.Size(75, 23)
        Me.btnVratit.TabIndex = 1
        Me.btnVratit.Text = "Vrátit"
        Me.btnVratit.UseVisualStyleBackColor = True
        '
        'tbKomentar
        '
        Me.tbKomentar.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblMaterialBindingSource, "Koment", True))
        Me.tbKomentar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbKomentar.Enabled = False
        Me.tbKomentar.Location = New System.Drawing.Point(471, 300)
        Me.tbKomentar.Multiline = True
        Me.tbKomentar.Name = "tbKomentar"
        Me.tbKomentar.Size = New System.Drawing.Size(230, 121)
        Me.tbKomentar.TabIndex = 7
        '
        'frmPrehMat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 450)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmPrehMat"
        Me.Tag = "Přehled materiálu"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgvPalety, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPaletyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblMaterialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMaterial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlComp.ResumeLayout(False)
        Me.pnlComp.PerformLayout()
        Me.pnlCelkem.ResumeLayout(False)
        Me.pnlCelkem.PerformLayout()
        CType(Me.TblMerneJednotkyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.gbRadit.ResumeLayout(False)
        Me.gbRadit.PerformLayout()
        Me.pnlHledej.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnlOvladani.ResumeLayout(False)
        Me.pnlUkladani.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents btnZavrit As Button
    Friend WithEvents DsData As dsData
    Friend WithEvents TblMaterialBindingSource As BindingSource
    Friend WithEvents TblMaterialTableAdapter As dsDataTableAdapters.tblMaterialTableAdapter
    Friend WithEvents TableAdapterManager As dsDataTableAdapters.TableAdapterManager
    Friend WithEvents dgvMaterial As DataGridView
    Friend WithEvents TblPaletyTableAdapter As dsDataTableAdapters.tblPaletyTableAdapter
    Friend WithEvents TblPaletyBindingSource As BindingSource
    Friend WithEvents dgvPalety As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents pnlComp As Panel
    Friend WithEvents tbCisloMat As TextBox
    Friend WithEvents cmbMerna As ComboBox
    Friend WithEvents TblMerneJednotkyBindingSource As BindingSource
    Friend WithEvents TblMerneJednotkyTableAdapter As dsDataTableAdapters.tblMerneJednotkyTableAdapter
    Friend WithEvents tbMnozPoj As TextBox
    Friend WithEvents tbMaxDoPal As TextBox
    Friend WithEvents tbNazevMat As TextBox
    Friend WithEvents pnlCelkem As Panel
    Friend WithEvents tbCelkoveMnozstvi As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents pnlHledej As Panel
    Friend WithEvents btnHledej As Button
    Friend WithEvents btnPosledni As Button
    Friend WithEvents btnPrvni As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents gbRadit As GroupBox
    Friend WithEvents rbRaditNazevMat As RadioButton
    Friend WithEvents rbRaditCisloMat As RadioButton
    Friend WithEvents Panel2 As Panel
    Friend WithEvents pnlOvladani As Panel
    Friend WithEvents btnOdstranit As Button
    Friend WithEvents btnZmenit As Button
    Friend WithEvents btnVlozit As Button
    Friend WithEvents pnlUkladani As Panel
    Friend WithEvents btnVratit As Button
    Friend WithEvents btnUlozit As Button
    Friend WithEvents tbKomentar As TextBox
End Class
