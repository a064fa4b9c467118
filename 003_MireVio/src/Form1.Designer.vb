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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnCalibrar = New System.Windows.Forms.Button()
        Me.btnEstaCalibrado = New System.Windows.Forms.Button()
        Me.btnPeso = New System.Windows.Forms.Button()
        Me.btnMedida = New System.Windows.Forms.Button()
        Me.lblCalibrado = New System.Windows.Forms.Label()
        Me.lblPeso = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblAltura = New System.Windows.Forms.Label()
        Me.lblLargura = New System.Windows.Forms.Label()
        Me.lblComprimento = New System.Windows.Forms.Label()
        Me.txtCodBarras = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtMatricula = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblObs = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtVolumes = New System.Windows.Forms.TextBox()
        Me.GridCubagem = New System.Windows.Forms.DataGridView()
        Me.SeqDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatriculaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodBarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PesoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlturaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComprimentoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LarguraDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VolumesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cubagem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DtinclusaoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MsgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GetMaquinaCubagemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCubagem = New MireVio.dsCubagem()
        Me.GetMaquinaCubagemTableAdapter = New MireVio.dsCubagemTableAdapters.getMaquinaCubagemTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblEhValido = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtRetorno = New System.Windows.Forms.TextBox()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.btnManual = New System.Windows.Forms.Button()
        Me.gbManual = New System.Windows.Forms.GroupBox()
        Me.btnCancelarManual = New System.Windows.Forms.Button()
        Me.btnOKManual = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtLarguraManual = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtCompManual = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtAlturaManual = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPesoManual = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtCodBarrasManual = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtMatriculaManual = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblIP = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblHost = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCubagem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetMaquinaCubagemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCubagem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbManual.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCalibrar
        '
        Me.btnCalibrar.Location = New System.Drawing.Point(356, 12)
        Me.btnCalibrar.Name = "btnCalibrar"
        Me.btnCalibrar.Size = New System.Drawing.Size(188, 23)
        Me.btnCalibrar.TabIndex = 0
        Me.btnCalibrar.Text = "Calibrar"
        Me.btnCalibrar.UseVisualStyleBackColor = True
        '
        'btnEstaCalibrado
        '
        Me.btnEstaCalibrado.Location = New System.Drawing.Point(756, 12)
        Me.btnEstaCalibrado.Name = "btnEstaCalibrado"
        Me.btnEstaCalibrado.Size = New System.Drawing.Size(188, 23)
        Me.btnEstaCalibrado.TabIndex = 1
        Me.btnEstaCalibrado.Text = "Esta Calibrado?"
        Me.btnEstaCalibrado.UseVisualStyleBackColor = True
        '
        'btnPeso
        '
        Me.btnPeso.Location = New System.Drawing.Point(560, 12)
        Me.btnPeso.Name = "btnPeso"
        Me.btnPeso.Size = New System.Drawing.Size(188, 23)
        Me.btnPeso.TabIndex = 2
        Me.btnPeso.Text = "Peso"
        Me.btnPeso.UseVisualStyleBackColor = True
        '
        'btnMedida
        '
        Me.btnMedida.Location = New System.Drawing.Point(960, 13)
        Me.btnMedida.Name = "btnMedida"
        Me.btnMedida.Size = New System.Drawing.Size(188, 23)
        Me.btnMedida.TabIndex = 3
        Me.btnMedida.Text = "Medidas"
        Me.btnMedida.UseVisualStyleBackColor = True
        '
        'lblCalibrado
        '
        Me.lblCalibrado.AutoSize = True
        Me.lblCalibrado.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalibrado.Location = New System.Drawing.Point(771, 24)
        Me.lblCalibrado.Name = "lblCalibrado"
        Me.lblCalibrado.Size = New System.Drawing.Size(0, 25)
        Me.lblCalibrado.TabIndex = 4
        '
        'lblPeso
        '
        Me.lblPeso.AutoSize = True
        Me.lblPeso.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeso.Location = New System.Drawing.Point(282, 401)
        Me.lblPeso.Name = "lblPeso"
        Me.lblPeso.Size = New System.Drawing.Size(0, 39)
        Me.lblPeso.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(62, 446)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 39)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Altura"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(62, 546)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 39)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Largura"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(62, 499)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 39)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Comp"
        '
        'lblAltura
        '
        Me.lblAltura.AutoSize = True
        Me.lblAltura.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltura.Location = New System.Drawing.Point(282, 454)
        Me.lblAltura.Name = "lblAltura"
        Me.lblAltura.Size = New System.Drawing.Size(0, 39)
        Me.lblAltura.TabIndex = 11
        '
        'lblLargura
        '
        Me.lblLargura.AutoSize = True
        Me.lblLargura.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLargura.Location = New System.Drawing.Point(282, 551)
        Me.lblLargura.Name = "lblLargura"
        Me.lblLargura.Size = New System.Drawing.Size(0, 39)
        Me.lblLargura.TabIndex = 12
        '
        'lblComprimento
        '
        Me.lblComprimento.AutoSize = True
        Me.lblComprimento.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComprimento.Location = New System.Drawing.Point(282, 504)
        Me.lblComprimento.Name = "lblComprimento"
        Me.lblComprimento.Size = New System.Drawing.Size(0, 39)
        Me.lblComprimento.TabIndex = 13
        '
        'txtCodBarras
        '
        Me.txtCodBarras.BackColor = System.Drawing.Color.Lime
        Me.txtCodBarras.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodBarras.Location = New System.Drawing.Point(56, 274)
        Me.txtCodBarras.Name = "txtCodBarras"
        Me.txtCodBarras.Size = New System.Drawing.Size(383, 47)
        Me.txtCodBarras.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(49, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(202, 39)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Cód. Barras"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(49, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 39)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Matrícula"
        '
        'txtMatricula
        '
        Me.txtMatricula.BackColor = System.Drawing.Color.Lime
        Me.txtMatricula.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMatricula.Location = New System.Drawing.Point(56, 169)
        Me.txtMatricula.Name = "txtMatricula"
        Me.txtMatricula.Size = New System.Drawing.Size(386, 47)
        Me.txtMatricula.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(699, 746)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 39)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Obs"
        Me.Label7.Visible = False
        '
        'lblObs
        '
        Me.lblObs.AutoSize = True
        Me.lblObs.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObs.Location = New System.Drawing.Point(916, 742)
        Me.lblObs.Name = "lblObs"
        Me.lblObs.Size = New System.Drawing.Size(0, 39)
        Me.lblObs.TabIndex = 19
        Me.lblObs.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.ImageLocation = "http://www.transportadora.example/Logo2.JPG"
        Me.PictureBox1.Location = New System.Drawing.Point(0, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(329, 110)
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(457, 616)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(153, 39)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Volumes"
        Me.Label8.Visible = False
        '
        'txtVolumes
        '
        Me.txtVolumes.BackColor = System.Drawing.Color.Lime
        Me.txtVolumes.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVolumes.Location = New System.Drawing.Point(461, 658)
        Me.txtVolumes.Name = "txtVolumes"
        Me.txtVolumes.Size = New System.Drawing.Size(386, 47)
        Me.txtVolumes.TabIndex = 21
        Me.txtVolumes.Visible = False
        '
        'GridCubagem
        '
        Me.GridCubagem.AllowUserToAddRows = False
        Me.GridCubagem.AllowUserToDeleteRows = False
        Me.GridCubagem.AutoGenerateColumns = False
        Me.GridCubagem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridCubagem.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SeqDataGridViewTextBoxColumn, Me.MatriculaDataGridViewTextBoxColumn, Me.CodBarDataGridViewTextBoxColumn, Me.PesoDataGridViewTextBoxColumn, Me.AlturaDataGridViewTextBoxColumn, Me.ComprimentoDataGridViewTextBoxColumn, Me.LarguraDataGridViewTextBoxColumn, Me.VolumesDataGridViewTextBoxColumn, Me.cubagem, Me.DtinclusaoDataGridViewTextBoxColumn, Me.MsgDataGridViewTextBoxColumn})
        Me.GridCubagem.DataSource = Me.GetMaquinaCubagemBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridCubagem.DefaultCellStyle = DataGridViewCellStyle1
        Me.GridCubagem.Location = New System.Drawing.Point(461, 169)
        Me.GridCubagem.Name = "GridCubagem"
        Me.GridCubagem.ReadOnly = True
        Me.GridCubagem.Size = New System.Drawing.Size(797, 415)
        Me.GridCubagem.TabIndex = 23
        '
        'SeqDataGridViewTextBoxColumn
        '
        Me.SeqDataGridViewTextBoxColumn.DataPropertyName = "seq"
        Me.SeqDataGridViewTextBoxColumn.HeaderText = "seq"
        Me.SeqDataGridViewTextBoxColumn.Name = "SeqDataGridViewTextBoxColumn"
        Me.SeqDataGridViewTextBoxColumn.ReadOnly = True
        Me.SeqDataGridViewTextBoxColumn.Visible = False
        '
        'MatriculaDataGridViewTextBoxColumn
        '
        Me.MatriculaDataGridViewTextBoxColumn.DataPropertyName = "matricula"
        Me.MatriculaDataGridViewTextBoxColumn.HeaderText = "matricula"
        Me.MatriculaDataGridViewTextBoxColumn.Name = "MatriculaDataGridViewTextBoxColumn"
        Me.MatriculaDataGridViewTextBoxColumn.ReadOnly = True
        Me.MatriculaDataGridViewTextBoxColumn.Visible = False
        '
        'CodBarDataGridViewTextBoxColumn
        '
        Me.CodBarDataGridViewTextBoxColumn.DataPropertyName = "codBar"
        Me.CodBarDataGridViewTextBoxColumn.HeaderText = "Cód Barras"
        Me.CodBarDataGridViewTextBoxColumn.Name = "CodBarDataGridViewTextBoxColumn"
        Me.CodBarDataGridViewTextBoxColumn.ReadOnly = True
        Me.CodBarDataGridViewTextBoxColumn.Visible = False
        '
        'PesoDataGridViewTextBoxColumn
        '
        Me.PesoDataGridViewTextBoxColumn.DataPropertyName = "peso"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.PesoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.PesoDataGridViewTextBoxColumn.HeaderText = "Peso"
        Me.PesoDataGridViewTextBoxColumn.Name = "PesoDataGridViewTextBoxColumn"
        Me.PesoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AlturaDataGridViewTextBoxColumn
        '
        Me.AlturaDataGridViewTextBoxColumn.DataPropertyName = "altura"
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.AlturaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.AlturaDataGridViewTextBoxColumn.HeaderText = "Altura"
        Me.AlturaDataGridViewTextBoxColumn.Name = "AlturaDataGridViewTextBoxColumn"
        Me.AlturaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ComprimentoDataGridViewTextBoxColumn
        '
        Me.ComprimentoDataGridViewTextBoxColumn.DataPropertyName = "comprimento"
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.ComprimentoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.ComprimentoDataGridViewTextBoxColumn.HeaderText = "Comp."
        Me.ComprimentoDataGridViewTextBoxColumn.Name = "ComprimentoDataGridViewTextBoxColumn"
        Me.ComprimentoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LarguraDataGridViewTextBoxColumn
        '
        Me.LarguraDataGridViewTextBoxColumn.DataPropertyName = "largura"
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.LarguraDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.LarguraDataGridViewTextBoxColumn.HeaderText = "Largura"
        Me.LarguraDataGridViewTextBoxColumn.Name = "LarguraDataGridViewTextBoxColumn"
        Me.LarguraDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VolumesDataGridViewTextBoxColumn
        '
        Me.VolumesDataGridViewTextBoxColumn.DataPropertyName = "volumes"
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.VolumesDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.VolumesDataGridViewTextBoxColumn.HeaderText = "Volumes"
        Me.VolumesDataGridViewTextBoxColumn.Name = "VolumesDataGridViewTextBoxColumn"
        Me.VolumesDataGridViewTextBoxColumn.ReadOnly = True
        Me.VolumesDataGridViewTextBoxColumn.Visible = False
        Me.VolumesDataGridViewTextBoxColumn.Width = 70
        '
        'cubagem
        '
        Me.cubagem.DataPropertyName = "cubagem"
        Me.cubagem.HeaderText = "Cubagem"
        Me.cubagem.Name = "cubagem"
        Me.cubagem.ReadOnly = True
        '
        'DtinclusaoDataGridViewTextBoxColumn
        '
        Me.DtinclusaoDataGridViewTextBoxColumn.DataPropertyName = "dt_inclusao"
        Me.DtinclusaoDataGridViewTextBoxColumn.HeaderText = "Dt. Inclusão"
        Me.DtinclusaoDataGridViewTextBoxColumn.Name = "DtinclusaoDataGridViewTextBoxColumn"
        Me.DtinclusaoDataGridViewTextBoxColumn.ReadOnly = True
        Me.DtinclusaoDataGridViewTextBoxColumn.Visible = False
        '
        'MsgDataGridViewTextBoxColumn
        '
        Me.MsgDataGridViewTextBoxColumn.DataPropertyName = "msg"
        Me.MsgDataGridViewTextBoxColumn.HeaderText = "msg"
        Me.MsgDataGridViewTextBoxColumn.Name = "MsgDataGridViewTextBoxColumn"
        Me.MsgDataGridViewTextBoxColumn.ReadOnly = True
        Me.MsgDataGridViewTextBoxColumn.Visible = False
        '
        'GetMaquinaCubagemBindingSource
        '
        Me.GetMaquinaCubagemBindingSource.DataMember = "getMaquinaCubagem"
        Me.GetMaquinaCubagemBindingSource.DataSource = Me.DsCubagem
        '
        'DsCubagem
        '
        Me.DsCubagem.DataSetName = "dsCubagem"
        Me.DsCubagem.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetMaquinaCubagemTableAdapter
        '
        Me.GetMaquinaCubagemTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(859, 640)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 39)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "É Válido?"
        Me.Label1.Visible = False
        '
        'lblEhValido
        '
        Me.lblEhValido.AutoSize = True
        Me.lblEhValido.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEhValido.Location = New System.Drawing.Point(1079, 647)
        Me.lblEhValido.Name = "lblEhValido"
        Me.lblEhValido.Size = New System.Drawing.Size(0, 39)
        Me.lblEhValido.TabIndex = 10
        Me.lblEhValido.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(62, 399)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 39)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Peso"
        '
        'txtRetorno
        '
        Me.txtRetorno.BackColor = System.Drawing.Color.Lime
        Me.txtRetorno.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetorno.Location = New System.Drawing.Point(356, 41)
        Me.txtRetorno.Multiline = True
        Me.txtRetorno.Name = "txtRetorno"
        Me.txtRetorno.Size = New System.Drawing.Size(902, 114)
        Me.txtRetorno.TabIndex = 25
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(950, 12)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(132, 39)
        Me.lblTotal.TabIndex = 26
        Me.lblTotal.Text = "Total: 0"
        Me.lblTotal.Visible = False
        '
        'btnManual
        '
        Me.btnManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnManual.Location = New System.Drawing.Point(131, 337)
        Me.btnManual.Name = "btnManual"
        Me.btnManual.Size = New System.Drawing.Size(228, 55)
        Me.btnManual.TabIndex = 27
        Me.btnManual.Text = "&Manual"
        Me.btnManual.UseVisualStyleBackColor = True
        '
        'gbManual
        '
        Me.gbManual.Controls.Add(Me.btnCancelarManual)
        Me.gbManual.Controls.Add(Me.btnOKManual)
        Me.gbManual.Controls.Add(Me.Label14)
        Me.gbManual.Controls.Add(Me.txtLarguraManual)
        Me.gbManual.Controls.Add(Me.Label15)
        Me.gbManual.Controls.Add(Me.txtCompManual)
        Me.gbManual.Controls.Add(Me.Label13)
        Me.gbManual.Controls.Add(Me.txtAlturaManual)
        Me.gbManual.Controls.Add(Me.Label12)
        Me.gbManual.Controls.Add(Me.txtPesoManual)
        Me.gbManual.Controls.Add(Me.Label11)
        Me.gbManual.Controls.Add(Me.txtCodBarrasManual)
        Me.gbManual.Controls.Add(Me.Label10)
        Me.gbManual.Controls.Add(Me.txtMatriculaManual)
        Me.gbManual.Location = New System.Drawing.Point(275, 86)
        Me.gbManual.Name = "gbManual"
        Me.gbManual.Size = New System.Drawing.Size(687, 452)
        Me.gbManual.TabIndex = 28
        Me.gbManual.TabStop = False
        Me.gbManual.Text = "Manual"
        Me.gbManual.Visible = False
        '
        'btnCancelarManual
        '
        Me.btnCancelarManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelarManual.Location = New System.Drawing.Point(352, 369)
        Me.btnCancelarManual.Name = "btnCancelarManual"
        Me.btnCancelarManual.Size = New System.Drawing.Size(228, 55)
        Me.btnCancelarManual.TabIndex = 33
        Me.btnCancelarManual.Text = "&Cancelar"
        Me.btnCancelarManual.UseVisualStyleBackColor = True
        '
        'btnOKManual
        '
        Me.btnOKManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOKManual.Location = New System.Drawing.Point(81, 369)
        Me.btnOKManual.Name = "btnOKManual"
        Me.btnOKManual.Size = New System.Drawing.Size(228, 55)
        Me.btnOKManual.TabIndex = 32
        Me.btnOKManual.Text = "&OK"
        Me.btnOKManual.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(437, 130)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(136, 39)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Largura"
        '
        'txtLarguraManual
        '
        Me.txtLarguraManual.BackColor = System.Drawing.Color.White
        Me.txtLarguraManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLarguraManual.Location = New System.Drawing.Point(444, 172)
        Me.txtLarguraManual.Name = "txtLarguraManual"
        Me.txtLarguraManual.Size = New System.Drawing.Size(194, 47)
        Me.txtLarguraManual.TabIndex = 28
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(226, 130)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 39)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Comp."
        '
        'txtCompManual
        '
        Me.txtCompManual.BackColor = System.Drawing.Color.White
        Me.txtCompManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompManual.Location = New System.Drawing.Point(233, 172)
        Me.txtCompManual.Name = "txtCompManual"
        Me.txtCompManual.Size = New System.Drawing.Size(194, 47)
        Me.txtCompManual.TabIndex = 26
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(12, 130)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 39)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Altura"
        '
        'txtAlturaManual
        '
        Me.txtAlturaManual.BackColor = System.Drawing.Color.White
        Me.txtAlturaManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlturaManual.Location = New System.Drawing.Point(19, 172)
        Me.txtAlturaManual.Name = "txtAlturaManual"
        Me.txtAlturaManual.Size = New System.Drawing.Size(194, 47)
        Me.txtAlturaManual.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 237)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 39)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Peso"
        '
        'txtPesoManual
        '
        Me.txtPesoManual.BackColor = System.Drawing.Color.White
        Me.txtPesoManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPesoManual.Location = New System.Drawing.Point(19, 279)
        Me.txtPesoManual.Name = "txtPesoManual"
        Me.txtPesoManual.Size = New System.Drawing.Size(194, 47)
        Me.txtPesoManual.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(226, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(202, 39)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Cód. Barras"
        '
        'txtCodBarrasManual
        '
        Me.txtCodBarrasManual.BackColor = System.Drawing.Color.White
        Me.txtCodBarrasManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodBarrasManual.Location = New System.Drawing.Point(233, 65)
        Me.txtCodBarrasManual.Name = "txtCodBarrasManual"
        Me.txtCodBarrasManual.Size = New System.Drawing.Size(405, 47)
        Me.txtCodBarrasManual.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(159, 39)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Matrícula"
        '
        'txtMatriculaManual
        '
        Me.txtMatriculaManual.BackColor = System.Drawing.Color.Lime
        Me.txtMatriculaManual.Enabled = False
        Me.txtMatriculaManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMatriculaManual.Location = New System.Drawing.Point(19, 65)
        Me.txtMatriculaManual.Name = "txtMatriculaManual"
        Me.txtMatriculaManual.Size = New System.Drawing.Size(194, 47)
        Me.txtMatriculaManual.TabIndex = 18
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(1134, 590)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(26, 16)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "IP:"
        '
        'lblIP
        '
        Me.lblIP.AutoSize = True
        Me.lblIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIP.Location = New System.Drawing.Point(1166, 590)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(74, 16)
        Me.lblIP.TabIndex = 30
        Me.lblIP.Text = "endereco"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(779, 590)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 16)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "Máq:"
        '
        'lblHost
        '
        Me.lblHost.AutoSize = True
        Me.lblHost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHost.Location = New System.Drawing.Point(827, 590)
        Me.lblHost.Name = "lblHost"
        Me.lblHost.Size = New System.Drawing.Size(46, 16)
        Me.lblHost.TabIndex = 32
        Me.lblHost.Text = "nome"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1270, 609)
        Me.Controls.Add(Me.lblHost)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblIP)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.btnMedida)
        Me.Controls.Add(Me.gbManual)
        Me.Controls.Add(Me.btnManual)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.txtRetorno)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.GridCubagem)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtVolumes)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblObs)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtMatricula)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCodBarras)
        Me.Controls.Add(Me.lblComprimento)
        Me.Controls.Add(Me.lblLargura)
        Me.Controls.Add(Me.lblAltura)
        Me.Controls.Add(Me.lblEhValido)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblPeso)
        Me.Controls.Add(Me.lblCalibrado)
        Me.Controls.Add(Me.btnPeso)
        Me.Controls.Add(Me.btnEstaCalibrado)
        Me.Controls.Add(Me.btnCalibrar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Cubagem"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCubagem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetMaquinaCubagemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCubagem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbManual.ResumeLayout(False)
        Me.gbManual.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCalibrar As System.Windows.Forms.Button
    Friend WithEvents btnEstaCalibrado As System.Windows.Forms.Button
    Friend WithEvents btnPeso As System.Windows.Forms.Button
    Friend WithEvents btnMedida As System.Windows.Forms.Button
    Friend WithEvents lblCalibrado As System.Windows.Forms.Label
    Friend WithEvents lblPeso As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblAltura As System.Windows.Forms.Label
    Friend WithEvents lblLargura As System.Windows.Forms.Label
    Friend WithEvents lblComprimento As System.Windows.Forms.Label
    Friend WithEvents txtCodBarras As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtMatricula As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblObs As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtVolumes As System.Windows.Forms.TextBox
    Friend WithEvents GridCubagem As System.Windows.Forms.DataGridView
    Friend WithEvents GetMaquinaCubagemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsCubagem As MireVio.dsCubagem
    Friend WithEvents GetMaquinaCubagemTableAdapter As MireVio.dsCubagemTableAdapters.getMaquinaCubagemTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblEhValido As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtRetorno As System.Windows.Forms.TextBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents SeqDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatriculaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodBarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PesoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AlturaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComprimentoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LarguraDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolumesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cubagem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DtinclusaoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MsgDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnManual As System.Windows.Forms.Button
    Friend WithEvents gbManual As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtPesoManual As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtCodBarrasManual As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtMatriculaManual As System.Windows.Forms.TextBox
    Friend WithEvents btnCancelarManual As System.Windows.Forms.Button
    Friend WithEvents btnOKManual As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtLarguraManual As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtCompManual As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtAlturaManual As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblIP As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblHost As System.Windows.Forms.Label

End Class
