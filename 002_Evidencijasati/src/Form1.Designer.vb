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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.OsnovnipodaciDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.PartneriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB2DataSet = New Evidencijasati.DB2DataSet()
        Me.OsnovnipodaciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DjelatnicinaprojektuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatnicinaprojektuDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DjelatniciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TroskovidjelatnikaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OsnovnipodaciTableAdapter = New Evidencijasati.DB2DataSetTableAdapters.OsnovnipodaciTableAdapter()
        Me.TableAdapterManager = New Evidencijasati.DB2DataSetTableAdapters.TableAdapterManager()
        Me.DjelatniciTableAdapter = New Evidencijasati.DB2DataSetTableAdapters.DjelatniciTableAdapter()
        Me.TroskovidjelatnikaTableAdapter = New Evidencijasati.DB2DataSetTableAdapters.TroskovidjelatnikaTableAdapter()
        Me.PartneriTableAdapter = New Evidencijasati.DB2DataSetTableAdapters.PartneriTableAdapter()
        Me.DjelatniciBindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciBindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciBindingSource7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciBindingSource8 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciBindingSource9 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciBindingSource10 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatniciBindingSource11 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DjelatnicinaprojektuTableAdapter = New Evidencijasati.DB2DataSetTableAdapters.djelatnicinaprojektuTableAdapter()
        Me.Trosdjel2TableAdapter1 = New Evidencijasati.DB2DataSetTableAdapters.trosdjel2TableAdapter()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.OsnovnipodaciDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartneriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OsnovnipodaciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatnicinaprojektuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatnicinaprojektuDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TroskovidjelatnikaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjelatniciBindingSource11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OsnovnipodaciDataGridView
        '
        Me.OsnovnipodaciDataGridView.AllowUserToAddRows = False
        Me.OsnovnipodaciDataGridView.AllowUserToDeleteRows = False
        Me.OsnovnipodaciDataGridView.AllowUserToResizeColumns = False
        Me.OsnovnipodaciDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        Me.OsnovnipodaciDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.OsnovnipodaciDataGridView.AutoGenerateColumns = False
        Me.OsnovnipodaciDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.OsnovnipodaciDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OsnovnipodaciDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.OsnovnipodaciDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OsnovnipodaciDataGridView.ColumnHeadersVisible = False
        Me.OsnovnipodaciDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.OsnovnipodaciDataGridView.DataSource = Me.OsnovnipodaciBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OsnovnipodaciDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.OsnovnipodaciDataGridView.GridColor = System.Drawing.Color.LightGray
        Me.OsnovnipodaciDataGridView.Location = New System.Drawing.Point(12, 50)
        Me.OsnovnipodaciDataGridView.Name = "OsnovnipodaciDataGridView"
        Me.OsnovnipodaciDataGridView.ReadOnly = True
        Me.OsnovnipodaciDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        Me.OsnovnipodaciDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.OsnovnipodaciDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OsnovnipodaciDataGridView.Size = New System.Drawing.Size(246, 339)
        Me.OsnovnipodaciDataGridView.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.OsnovnipodaciDataGridView, "Izaberite lijevim kllikom željeni projekt!")
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Brojprojekta"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Broj projekta"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Investitor"
        Me.DataGridViewTextBoxColumn3.DataSource = Me.PartneriBindingSource
        Me.DataGridViewTextBoxColumn3.DisplayMember = "Naziv"
        Me.DataGridViewTextBoxColumn3.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn3.HeaderText = "Investitor"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn3.ValueMember = "ID"
        Me.DataGridViewTextBoxColumn3.Width = 142
        '
        'PartneriBindingSource
        '
        Me.PartneriBindingSource.DataMember = "Partneri"
        Me.PartneriBindingSource.DataSource = Me.DB2DataSet
        '
        'DB2DataSet
        '
        Me.DB2DataSet.DataSetName = "DB2DataSet"
        Me.DB2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OsnovnipodaciBindingSource
        '
        Me.OsnovnipodaciBindingSource.DataMember = "Osnovnipodaci"
        Me.OsnovnipodaciBindingSource.DataSource = Me.DB2DataSet
        '
        'DjelatnicinaprojektuBindingSource
        '
        ' DataSource before DataMember: Mono's BindingSource drops a DataMember that its parent, not yet
        ' initialised, does not list.
        Me.DjelatnicinaprojektuBindingSource.DataSource = Me.OsnovnipodaciBindingSource
        Me.DjelatnicinaprojektuBindingSource.DataMember = "Osnovnipodaci_djelatnicinaprojektu"
        '
        'DjelatnicinaprojektuDataGridView
        '
        Me.DjelatnicinaprojektuDataGridView.AllowUserToAddRows = False
        Me.DjelatnicinaprojektuDataGridView.AllowUserToDeleteRows = False
        Me.DjelatnicinaprojektuDataGridView.AllowUserToResizeColumns = False
        Me.DjelatnicinaprojektuDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DjelatnicinaprojektuDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DjelatnicinaprojektuDataGridView.AutoGenerateColumns = False
        Me.DjelatnicinaprojektuDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DjelatnicinaprojektuDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DjelatnicinaprojektuDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DjelatnicinaprojektuDataGridView.ColumnHeadersVisible = False
        Me.DjelatnicinaprojektuDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.DjelatnicinaprojektuDataGridView.DataSource = Me.DjelatnicinaprojektuBindingSource
        Me.DjelatnicinaprojektuDataGridView.GridColor = System.Drawing.Color.LightGray
        Me.DjelatnicinaprojektuDataGridView.Location = New System.Drawing.Point(272, 50)
        Me.DjelatnicinaprojektuDataGridView.Name = "DjelatnicinaprojektuDataGridView"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DjelatnicinaprojektuDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DjelatnicinaprojektuDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DjelatnicinaprojektuDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DjelatnicinaprojektuDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DjelatnicinaprojektuDataGridView.Size = New System.Drawing.Size(110, 339)
        Me.DjelatnicinaprojektuDataGridView.TabIndex = 47
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "idprojekta"
        Me.DataGridViewTextBoxColumn7.HeaderText = "idprojekta"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "djelatnika"
        Me.DataGridViewTextBoxColumn8.DataSource = Me.DjelatniciBindingSource
        Me.DataGridViewTextBoxColumn8.DisplayMember = "Imeiprezime"
        Me.DataGridViewTextBoxColumn8.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn8.HeaderText = "Djelatnici"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn8.ValueMember = "ID"
        '
        'DjelatniciBindingSource
        '
        Me.DjelatniciBindingSource.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource.DataSource = Me.DB2DataSet
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "brojsati"
        Me.DataGridViewTextBoxColumn9.HeaderText = "brojsati"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "vrijednostsata"
        Me.DataGridViewTextBoxColumn10.HeaderText = "vrijednostsata"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ukupnodjelatnik"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ukupnodjelatnik"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(434, 50)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 48
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(434, 120)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(172, 150)
        Me.RichTextBox1.TabIndex = 49
        Me.RichTextBox1.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(21, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Broj projekta"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(152, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 51
        Me.Label2.Text = "Investitor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(434, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Broj sati"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(434, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Opis rada"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(284, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "Djelatnici"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.dugmeSNIMANJE
        Me.PictureBox1.Location = New System.Drawing.Point(472, 380)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(134, 36)
        Me.PictureBox1.TabIndex = 55
        Me.PictureBox1.TabStop = False
        '
        'TroskovidjelatnikaBindingSource
        '
        Me.TroskovidjelatnikaBindingSource.DataMember = "Troskovidjelatnika"
        Me.TroskovidjelatnikaBindingSource.DataSource = Me.DB2DataSet
        '
        'DjelatniciBindingSource1
        '
        Me.DjelatniciBindingSource1.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource1.DataSource = Me.DB2DataSet
        '
        'DjelatniciBindingSource2
        '
        Me.DjelatniciBindingSource2.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource2.DataSource = Me.DB2DataSet
        '
        'DjelatniciBindingSource4
        '
        Me.DjelatniciBindingSource4.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource4.DataSource = Me.DB2DataSet
        '
        'DjelatniciBindingSource3
        '
        Me.DjelatniciBindingSource3.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource3.DataSource = Me.DB2DataSet
        '
        'OsnovnipodaciTableAdapter
        '
        Me.OsnovnipodaciTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.aplicTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.djelatnicinaprojektuTableAdapter = Nothing
        Me.TableAdapterManager.DjelatniciTableAdapter = Me.DjelatniciTableAdapter
        Me.TableAdapterManager.FINTableAdapter = Nothing
        Me.TableAdapterManager.OsnovnipodaciTableAdapter = Me.OsnovnipodaciTableAdapter
        Me.TableAdapterManager.PartneriTableAdapter = Nothing
        Me.TableAdapterManager.PeriodiTableAdapter = Nothing
        Me.TableAdapterManager.PrimljenepodlogeTableAdapter = Nothing
        Me.TableAdapterManager.StatusifinancijaTableAdapter = Nothing
        Me.TableAdapterManager.StatusiugovoraTableAdapter = Nothing
        Me.TableAdapterManager.trosdjel2TableAdapter = Nothing
        Me.TableAdapterManager.TroskovidjelatnikaTableAdapter = Nothing
        Me.TableAdapterManager.TroskoviprojektaTableAdapter = Nothing
        Me.TableAdapterManager.UGTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Evidencijasati.DB2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VrsteobjektaTableAdapter = Nothing
        Me.TableAdapterManager.VrsteprojektaTableAdapter = Nothing
        Me.TableAdapterManager.VrstetroskovaTableAdapter = Nothing
        '
        'DjelatniciTableAdapter
        '
        Me.DjelatniciTableAdapter.ClearBeforeFill = True
        '
        'TroskovidjelatnikaTableAdapter
        '
        Me.TroskovidjelatnikaTableAdapter.ClearBeforeFill = True
        '
        'PartneriTableAdapter
        '
        Me.PartneriTableAdapter.ClearBeforeFill = True
        '
        'DjelatniciBindingSource5
        '
        Me.DjelatniciBindingSource5.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource5.DataSource = Me.DB2DataSet
        '
        'DjelatniciBindingSource6
        '
        Me.DjelatniciBindingSource6.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource6.DataSource = Me.DB2DataSet
        '
        'DjelatniciBindingSource7
        '
        Me.DjelatniciBindingSource7.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource7.DataSource = Me.DB2DataSet
        '
        'DjelatniciBindingSource8
        '
        Me.DjelatniciBindingSource8.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource8.DataSource = Me.DB2DataSet
        '
        'DjelatniciBindingSource9
        '
        Me.DjelatniciBindingSource9.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource9.DataSource = Me.DB2DataSet
        '
        'DjelatniciBindingSource10
        '
        Me.DjelatniciBindingSource10.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource10.DataSource = Me.DB2DataSet
        '
        'DjelatniciBindingSource11
        '
        Me.DjelatniciBindingSource11.DataMember = "Djelatnici"
        Me.DjelatniciBindingSource11.DataSource = Me.DB2DataSet
        '
        'DjelatnicinaprojektuTableAdapter
        '
        Me.DjelatnicinaprojektuTableAdapter.ClearBeforeFill = True
        '
        'Trosdjel2TableAdapter1
        '
        Me.Trosdjel2TableAdapter1.ClearBeforeFill = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 418)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 13)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "Unešeno radnih sati:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(130, 418)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = "1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(624, 438)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DjelatnicinaprojektuDataGridView)
        Me.Controls.Add(Me.OsnovnipodaciDataGridView)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Evidencija"
        CType(Me.OsnovnipodaciDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartneriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OsnovnipodaciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatnicinaprojektuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatnicinaprojektuDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TroskovidjelatnikaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DjelatniciBindingSource11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DB2DataSet As Evidencijasati.DB2DataSet
    Friend WithEvents OsnovnipodaciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OsnovnipodaciTableAdapter As Evidencijasati.DB2DataSetTableAdapters.OsnovnipodaciTableAdapter
    Friend WithEvents TableAdapterManager As Evidencijasati.DB2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents OsnovnipodaciDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DjelatniciTableAdapter As Evidencijasati.DB2DataSetTableAdapters.DjelatniciTableAdapter
    Friend WithEvents DjelatniciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TroskovidjelatnikaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TroskovidjelatnikaTableAdapter As Evidencijasati.DB2DataSetTableAdapters.TroskovidjelatnikaTableAdapter
    Friend WithEvents PartneriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartneriTableAdapter As Evidencijasati.DB2DataSetTableAdapters.PartneriTableAdapter
    Friend WithEvents DjelatniciBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DjelatniciBindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciBindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciBindingSource6 As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciBindingSource7 As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciBindingSource8 As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciBindingSource9 As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciBindingSource10 As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatniciBindingSource11 As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DjelatnicinaprojektuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DjelatnicinaprojektuTableAdapter As Evidencijasati.DB2DataSetTableAdapters.djelatnicinaprojektuTableAdapter
    Friend WithEvents DjelatnicinaprojektuDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Trosdjel2TableAdapter1 As Evidencijasati.DB2DataSetTableAdapters.trosdjel2TableAdapter
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
