<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInformes
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblExistencias = New System.Windows.Forms.Label
        Me.chConFoto = New System.Windows.Forms.CheckBox
        Me.rbTodosArticulos = New System.Windows.Forms.RadioButton
        Me.rbConExistencia = New System.Windows.Forms.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.cbTipos = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblTipos = New System.Windows.Forms.Label
        Me.chConfotoTipo = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.cbPresentaciones = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lblPresentacion = New System.Windows.Forms.Label
        Me.chConfotoPresentacion = New System.Windows.Forms.CheckBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.cbUbicaciones = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblUbicacion = New System.Windows.Forms.Label
        Me.chConfotoUbicacion = New System.Windows.Forms.CheckBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label30 = New System.Windows.Forms.Label
        Me.dtFechaFinalSalidaPeriodo = New System.Windows.Forms.DateTimePicker
        Me.Label26 = New System.Windows.Forms.Label
        Me.dtfechaInicioSalidaPeriodo = New System.Windows.Forms.DateTimePicker
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblSalidasP = New System.Windows.Forms.Label
        Me.chConFotoSalidaPeriodo = New System.Windows.Forms.CheckBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.cbArticulosSalidas = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.lblSalidasA = New System.Windows.Forms.Label
        Me.chConfotoSalidaArticulo = New System.Windows.Forms.CheckBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label31 = New System.Windows.Forms.Label
        Me.dtfechafinalentradaperiodo = New System.Windows.Forms.DateTimePicker
        Me.Label36 = New System.Windows.Forms.Label
        Me.dtFechainicioentradaperiodo = New System.Windows.Forms.DateTimePicker
        Me.Label37 = New System.Windows.Forms.Label
        Me.lblEntradasP = New System.Windows.Forms.Label
        Me.chconfotoentradaperiodo = New System.Windows.Forms.CheckBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.cbArticulosEntradas = New System.Windows.Forms.ComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.lblEntradasA = New System.Windows.Forms.Label
        Me.chConFotoEntradasArticulo = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker
        Me.Label41 = New System.Windows.Forms.Label
        Me.DateTimePicker6 = New System.Windows.Forms.DateTimePicker
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.btnExistencias = New System.Windows.Forms.ToolStripButton
        Me.btnArticulosTipo = New System.Windows.Forms.ToolStripButton
        Me.btnArticulosPresentacion = New System.Windows.Forms.ToolStripButton
        Me.btnArticulosUbicacion = New System.Windows.Forms.ToolStripButton
        Me.btnSalidasPeriodo = New System.Windows.Forms.ToolStripButton
        Me.btnSalidaArticulo = New System.Windows.Forms.ToolStripButton
        Me.btnEntradaPeriodo = New System.Windows.Forms.ToolStripButton
        Me.btnEntradaArticulo = New System.Windows.Forms.ToolStripButton
        Me.btnAceptarExistencias = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.btnAceptarTipos = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.btnAceptarPresentacion = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.btnAceptarUbicacion = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.btnAceptarSalidasP = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Button8 = New System.Windows.Forms.Button
        Me.btnSalidasArticulo = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Label35 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.btnEntradasPeriodo = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Label39 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Button10 = New System.Windows.Forms.Button
        Me.btnEntradasArticulos = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.Label48 = New System.Windows.Forms.Label
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.Label44 = New System.Windows.Forms.Label
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel21.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.ToolStrip2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer2.Size = New System.Drawing.Size(830, 372)
        Me.SplitContainer2.SplitterDistance = 231
        Me.SplitContainer2.TabIndex = 5
        Me.SplitContainer2.TabStop = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExistencias, Me.btnArticulosTipo, Me.btnArticulosPresentacion, Me.btnArticulosUbicacion, Me.btnSalidasPeriodo, Me.btnSalidaArticulo, Me.btnEntradaPeriodo, Me.btnEntradaArticulo})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip2.Size = New System.Drawing.Size(232, 372)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Location = New System.Drawing.Point(-2, -22)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(601, 396)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnAceptarExistencias)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.lblExistencias)
        Me.TabPage1.Controls.Add(Me.chConFoto)
        Me.TabPage1.Controls.Add(Me.rbTodosArticulos)
        Me.TabPage1.Controls.Add(Me.rbConExistencia)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(593, 370)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(519, 344)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 15)
        Me.Label2.TabIndex = 246
        Me.Label2.Text = "Cancelar"
        '
        'lblExistencias
        '
        Me.lblExistencias.AutoSize = True
        Me.lblExistencias.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExistencias.Location = New System.Drawing.Point(452, 344)
        Me.lblExistencias.Name = "lblExistencias"
        Me.lblExistencias.Size = New System.Drawing.Size(61, 15)
        Me.lblExistencias.TabIndex = 244
        Me.lblExistencias.Text = "Aceptar"
        '
        'chConFoto
        '
        Me.chConFoto.AutoSize = True
        Me.chConFoto.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chConFoto.Location = New System.Drawing.Point(110, 157)
        Me.chConFoto.Name = "chConFoto"
        Me.chConFoto.Size = New System.Drawing.Size(192, 19)
        Me.chConFoto.TabIndex = 135
        Me.chConFoto.Text = "Mostrar articulos con fotos"
        Me.chConFoto.UseVisualStyleBackColor = True
        '
        'rbTodosArticulos
        '
        Me.rbTodosArticulos.AutoSize = True
        Me.rbTodosArticulos.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTodosArticulos.Location = New System.Drawing.Point(110, 119)
        Me.rbTodosArticulos.Name = "rbTodosArticulos"
        Me.rbTodosArticulos.Size = New System.Drawing.Size(142, 19)
        Me.rbTodosArticulos.TabIndex = 134
        Me.rbTodosArticulos.TabStop = True
        Me.rbTodosArticulos.Text = "Todos los articulos"
        Me.rbTodosArticulos.UseVisualStyleBackColor = True
        '
        'rbConExistencia
        '
        Me.rbConExistencia.AutoSize = True
        Me.rbConExistencia.Checked = True
        Me.rbConExistencia.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbConExistencia.Location = New System.Drawing.Point(110, 94)
        Me.rbConExistencia.Name = "rbConExistencia"
        Me.rbConExistencia.Size = New System.Drawing.Size(169, 19)
        Me.rbConExistencia.TabIndex = 133
        Me.rbConExistencia.TabStop = True
        Me.rbConExistencia.Text = "Articulos con existencia"
        Me.rbConExistencia.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.CheckBox3)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(593, 370)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(253, 126)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(322, 23)
        Me.ComboBox1.TabIndex = 248
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(107, 129)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(140, 15)
        Me.Label9.TabIndex = 247
        Me.Label9.Text = "Seleccione la empresa"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(519, 344)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 15)
        Me.Label6.TabIndex = 246
        Me.Label6.Text = "Cancelar"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(452, 344)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 15)
        Me.Label7.TabIndex = 244
        Me.Label7.Text = "Aceptar"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(110, 170)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(192, 19)
        Me.CheckBox3.TabIndex = 135
        Me.CheckBox3.Text = "Mostrar articulos con fotos"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cbTipos)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.lblTipos)
        Me.TabPage3.Controls.Add(Me.chConfotoTipo)
        Me.TabPage3.Controls.Add(Me.btnAceptarTipos)
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.PictureBox5)
        Me.TabPage3.Controls.Add(Me.Panel9)
        Me.TabPage3.Controls.Add(Me.Panel10)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(593, 370)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'cbTipos
        '
        Me.cbTipos.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTipos.FormattingEnabled = True
        Me.cbTipos.Location = New System.Drawing.Point(225, 126)
        Me.cbTipos.Name = "cbTipos"
        Me.cbTipos.Size = New System.Drawing.Size(350, 23)
        Me.cbTipos.TabIndex = 248
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(107, 129)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 15)
        Me.Label14.TabIndex = 247
        Me.Label14.Text = "Seleccione el tipo"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(519, 344)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 15)
        Me.Label15.TabIndex = 246
        Me.Label15.Text = "Cancelar"
        '
        'lblTipos
        '
        Me.lblTipos.AutoSize = True
        Me.lblTipos.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipos.Location = New System.Drawing.Point(452, 344)
        Me.lblTipos.Name = "lblTipos"
        Me.lblTipos.Size = New System.Drawing.Size(61, 15)
        Me.lblTipos.TabIndex = 244
        Me.lblTipos.Text = "Aceptar"
        '
        'chConfotoTipo
        '
        Me.chConfotoTipo.AutoSize = True
        Me.chConfotoTipo.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chConfotoTipo.Location = New System.Drawing.Point(110, 170)
        Me.chConfotoTipo.Name = "chConfotoTipo"
        Me.chConfotoTipo.Size = New System.Drawing.Size(192, 19)
        Me.chConfotoTipo.TabIndex = 135
        Me.chConfotoTipo.Text = "Mostrar articulos con fotos"
        Me.chConfotoTipo.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.cbPresentaciones)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.lblPresentacion)
        Me.TabPage4.Controls.Add(Me.chConfotoPresentacion)
        Me.TabPage4.Controls.Add(Me.btnAceptarPresentacion)
        Me.TabPage4.Controls.Add(Me.Button11)
        Me.TabPage4.Controls.Add(Me.PictureBox6)
        Me.TabPage4.Controls.Add(Me.Panel11)
        Me.TabPage4.Controls.Add(Me.Panel12)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(593, 370)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'cbPresentaciones
        '
        Me.cbPresentaciones.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPresentaciones.FormattingEnabled = True
        Me.cbPresentaciones.Location = New System.Drawing.Point(279, 126)
        Me.cbPresentaciones.Name = "cbPresentaciones"
        Me.cbPresentaciones.Size = New System.Drawing.Size(296, 23)
        Me.cbPresentaciones.TabIndex = 248
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(107, 129)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(166, 15)
        Me.Label18.TabIndex = 247
        Me.Label18.Text = "Seleccione la presentacion"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(519, 344)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 15)
        Me.Label19.TabIndex = 246
        Me.Label19.Text = "Cancelar"
        '
        'lblPresentacion
        '
        Me.lblPresentacion.AutoSize = True
        Me.lblPresentacion.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPresentacion.Location = New System.Drawing.Point(452, 344)
        Me.lblPresentacion.Name = "lblPresentacion"
        Me.lblPresentacion.Size = New System.Drawing.Size(61, 15)
        Me.lblPresentacion.TabIndex = 244
        Me.lblPresentacion.Text = "Aceptar"
        '
        'chConfotoPresentacion
        '
        Me.chConfotoPresentacion.AutoSize = True
        Me.chConfotoPresentacion.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chConfotoPresentacion.Location = New System.Drawing.Point(110, 170)
        Me.chConfotoPresentacion.Name = "chConfotoPresentacion"
        Me.chConfotoPresentacion.Size = New System.Drawing.Size(192, 19)
        Me.chConfotoPresentacion.TabIndex = 135
        Me.chConfotoPresentacion.Text = "Mostrar articulos con fotos"
        Me.chConfotoPresentacion.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.cbUbicaciones)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.Label23)
        Me.TabPage5.Controls.Add(Me.lblUbicacion)
        Me.TabPage5.Controls.Add(Me.chConfotoUbicacion)
        Me.TabPage5.Controls.Add(Me.btnAceptarUbicacion)
        Me.TabPage5.Controls.Add(Me.Button13)
        Me.TabPage5.Controls.Add(Me.PictureBox7)
        Me.TabPage5.Controls.Add(Me.Panel13)
        Me.TabPage5.Controls.Add(Me.Panel14)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(593, 370)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'cbUbicaciones
        '
        Me.cbUbicaciones.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUbicaciones.FormattingEnabled = True
        Me.cbUbicaciones.Location = New System.Drawing.Point(258, 126)
        Me.cbUbicaciones.Name = "cbUbicaciones"
        Me.cbUbicaciones.Size = New System.Drawing.Size(317, 23)
        Me.cbUbicaciones.TabIndex = 248
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(107, 129)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(145, 15)
        Me.Label22.TabIndex = 247
        Me.Label22.Text = "Seleccione la ubicacion"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(519, 344)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 15)
        Me.Label23.TabIndex = 246
        Me.Label23.Text = "Cancelar"
        '
        'lblUbicacion
        '
        Me.lblUbicacion.AutoSize = True
        Me.lblUbicacion.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUbicacion.Location = New System.Drawing.Point(452, 344)
        Me.lblUbicacion.Name = "lblUbicacion"
        Me.lblUbicacion.Size = New System.Drawing.Size(61, 15)
        Me.lblUbicacion.TabIndex = 244
        Me.lblUbicacion.Text = "Aceptar"
        '
        'chConfotoUbicacion
        '
        Me.chConfotoUbicacion.AutoSize = True
        Me.chConfotoUbicacion.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chConfotoUbicacion.Location = New System.Drawing.Point(110, 170)
        Me.chConfotoUbicacion.Name = "chConfotoUbicacion"
        Me.chConfotoUbicacion.Size = New System.Drawing.Size(192, 19)
        Me.chConfotoUbicacion.TabIndex = 135
        Me.chConfotoUbicacion.Text = "Mostrar articulos con fotos"
        Me.chConfotoUbicacion.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label30)
        Me.TabPage6.Controls.Add(Me.dtFechaFinalSalidaPeriodo)
        Me.TabPage6.Controls.Add(Me.Label26)
        Me.TabPage6.Controls.Add(Me.dtfechaInicioSalidaPeriodo)
        Me.TabPage6.Controls.Add(Me.Label27)
        Me.TabPage6.Controls.Add(Me.lblSalidasP)
        Me.TabPage6.Controls.Add(Me.chConFotoSalidaPeriodo)
        Me.TabPage6.Controls.Add(Me.btnAceptarSalidasP)
        Me.TabPage6.Controls.Add(Me.Button15)
        Me.TabPage6.Controls.Add(Me.PictureBox8)
        Me.TabPage6.Controls.Add(Me.Panel15)
        Me.TabPage6.Controls.Add(Me.Panel16)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(593, 370)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(358, 147)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(71, 15)
        Me.Label30.TabIndex = 250
        Me.Label30.Text = "Fecha final"
        '
        'dtFechaFinalSalidaPeriodo
        '
        Me.dtFechaFinalSalidaPeriodo.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFechaFinalSalidaPeriodo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFechaFinalSalidaPeriodo.Location = New System.Drawing.Point(441, 144)
        Me.dtFechaFinalSalidaPeriodo.Name = "dtFechaFinalSalidaPeriodo"
        Me.dtFechaFinalSalidaPeriodo.Size = New System.Drawing.Size(124, 22)
        Me.dtFechaFinalSalidaPeriodo.TabIndex = 249
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(109, 147)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 15)
        Me.Label26.TabIndex = 248
        Me.Label26.Text = "Fecha inicio"
        '
        'dtfechaInicioSalidaPeriodo
        '
        Me.dtfechaInicioSalidaPeriodo.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtfechaInicioSalidaPeriodo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtfechaInicioSalidaPeriodo.Location = New System.Drawing.Point(192, 144)
        Me.dtfechaInicioSalidaPeriodo.Name = "dtfechaInicioSalidaPeriodo"
        Me.dtfechaInicioSalidaPeriodo.Size = New System.Drawing.Size(124, 22)
        Me.dtfechaInicioSalidaPeriodo.TabIndex = 247
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(519, 344)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(66, 15)
        Me.Label27.TabIndex = 246
        Me.Label27.Text = "Cancelar"
        '
        'lblSalidasP
        '
        Me.lblSalidasP.AutoSize = True
        Me.lblSalidasP.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalidasP.Location = New System.Drawing.Point(452, 344)
        Me.lblSalidasP.Name = "lblSalidasP"
        Me.lblSalidasP.Size = New System.Drawing.Size(61, 15)
        Me.lblSalidasP.TabIndex = 244
        Me.lblSalidasP.Text = "Aceptar"
        '
        'chConFotoSalidaPeriodo
        '
        Me.chConFotoSalidaPeriodo.AutoSize = True
        Me.chConFotoSalidaPeriodo.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chConFotoSalidaPeriodo.Location = New System.Drawing.Point(110, 211)
        Me.chConFotoSalidaPeriodo.Name = "chConFotoSalidaPeriodo"
        Me.chConFotoSalidaPeriodo.Size = New System.Drawing.Size(192, 19)
        Me.chConFotoSalidaPeriodo.TabIndex = 135
        Me.chConFotoSalidaPeriodo.Text = "Mostrar articulos con fotos"
        Me.chConFotoSalidaPeriodo.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Button8)
        Me.TabPage7.Controls.Add(Me.cbArticulosSalidas)
        Me.TabPage7.Controls.Add(Me.Label32)
        Me.TabPage7.Controls.Add(Me.Label33)
        Me.TabPage7.Controls.Add(Me.lblSalidasA)
        Me.TabPage7.Controls.Add(Me.chConfotoSalidaArticulo)
        Me.TabPage7.Controls.Add(Me.btnSalidasArticulo)
        Me.TabPage7.Controls.Add(Me.Button17)
        Me.TabPage7.Controls.Add(Me.PictureBox9)
        Me.TabPage7.Controls.Add(Me.Panel17)
        Me.TabPage7.Controls.Add(Me.Panel18)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(593, 370)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'cbArticulosSalidas
        '
        Me.cbArticulosSalidas.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbArticulosSalidas.FormattingEnabled = True
        Me.cbArticulosSalidas.Location = New System.Drawing.Point(248, 144)
        Me.cbArticulosSalidas.Name = "cbArticulosSalidas"
        Me.cbArticulosSalidas.Size = New System.Drawing.Size(299, 23)
        Me.cbArticulosSalidas.TabIndex = 249
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(109, 147)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(133, 15)
        Me.Label32.TabIndex = 248
        Me.Label32.Text = "Seleccione el articulo"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(519, 344)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(66, 15)
        Me.Label33.TabIndex = 246
        Me.Label33.Text = "Cancelar"
        '
        'lblSalidasA
        '
        Me.lblSalidasA.AutoSize = True
        Me.lblSalidasA.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalidasA.Location = New System.Drawing.Point(452, 344)
        Me.lblSalidasA.Name = "lblSalidasA"
        Me.lblSalidasA.Size = New System.Drawing.Size(61, 15)
        Me.lblSalidasA.TabIndex = 244
        Me.lblSalidasA.Text = "Aceptar"
        '
        'chConfotoSalidaArticulo
        '
        Me.chConfotoSalidaArticulo.AutoSize = True
        Me.chConfotoSalidaArticulo.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chConfotoSalidaArticulo.Location = New System.Drawing.Point(110, 211)
        Me.chConfotoSalidaArticulo.Name = "chConfotoSalidaArticulo"
        Me.chConfotoSalidaArticulo.Size = New System.Drawing.Size(192, 19)
        Me.chConfotoSalidaArticulo.TabIndex = 135
        Me.chConfotoSalidaArticulo.Text = "Mostrar articulos con fotos"
        Me.chConfotoSalidaArticulo.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label31)
        Me.TabPage8.Controls.Add(Me.dtfechafinalentradaperiodo)
        Me.TabPage8.Controls.Add(Me.Label36)
        Me.TabPage8.Controls.Add(Me.dtFechainicioentradaperiodo)
        Me.TabPage8.Controls.Add(Me.Label37)
        Me.TabPage8.Controls.Add(Me.lblEntradasP)
        Me.TabPage8.Controls.Add(Me.chconfotoentradaperiodo)
        Me.TabPage8.Controls.Add(Me.btnEntradasPeriodo)
        Me.TabPage8.Controls.Add(Me.Button20)
        Me.TabPage8.Controls.Add(Me.PictureBox10)
        Me.TabPage8.Controls.Add(Me.Panel19)
        Me.TabPage8.Controls.Add(Me.Panel20)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(593, 370)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(358, 147)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(71, 15)
        Me.Label31.TabIndex = 250
        Me.Label31.Text = "Fecha final"
        '
        'dtfechafinalentradaperiodo
        '
        Me.dtfechafinalentradaperiodo.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtfechafinalentradaperiodo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtfechafinalentradaperiodo.Location = New System.Drawing.Point(441, 144)
        Me.dtfechafinalentradaperiodo.Name = "dtfechafinalentradaperiodo"
        Me.dtfechafinalentradaperiodo.Size = New System.Drawing.Size(124, 22)
        Me.dtfechafinalentradaperiodo.TabIndex = 249
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(109, 147)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(77, 15)
        Me.Label36.TabIndex = 248
        Me.Label36.Text = "Fecha inicio"
        '
        'dtFechainicioentradaperiodo
        '
        Me.dtFechainicioentradaperiodo.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtFechainicioentradaperiodo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtFechainicioentradaperiodo.Location = New System.Drawing.Point(192, 144)
        Me.dtFechainicioentradaperiodo.Name = "dtFechainicioentradaperiodo"
        Me.dtFechainicioentradaperiodo.Size = New System.Drawing.Size(124, 22)
        Me.dtFechainicioentradaperiodo.TabIndex = 247
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(519, 344)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(66, 15)
        Me.Label37.TabIndex = 246
        Me.Label37.Text = "Cancelar"
        '
        'lblEntradasP
        '
        Me.lblEntradasP.AutoSize = True
        Me.lblEntradasP.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradasP.Location = New System.Drawing.Point(452, 344)
        Me.lblEntradasP.Name = "lblEntradasP"
        Me.lblEntradasP.Size = New System.Drawing.Size(61, 15)
        Me.lblEntradasP.TabIndex = 244
        Me.lblEntradasP.Text = "Aceptar"
        '
        'chconfotoentradaperiodo
        '
        Me.chconfotoentradaperiodo.AutoSize = True
        Me.chconfotoentradaperiodo.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chconfotoentradaperiodo.Location = New System.Drawing.Point(110, 211)
        Me.chconfotoentradaperiodo.Name = "chconfotoentradaperiodo"
        Me.chconfotoentradaperiodo.Size = New System.Drawing.Size(192, 19)
        Me.chconfotoentradaperiodo.TabIndex = 135
        Me.chconfotoentradaperiodo.Text = "Mostrar articulos con fotos"
        Me.chconfotoentradaperiodo.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Button10)
        Me.TabPage9.Controls.Add(Me.cbArticulosEntradas)
        Me.TabPage9.Controls.Add(Me.Label45)
        Me.TabPage9.Controls.Add(Me.Label46)
        Me.TabPage9.Controls.Add(Me.lblEntradasA)
        Me.TabPage9.Controls.Add(Me.chConFotoEntradasArticulo)
        Me.TabPage9.Controls.Add(Me.btnEntradasArticulos)
        Me.TabPage9.Controls.Add(Me.Button25)
        Me.TabPage9.Controls.Add(Me.PictureBox12)
        Me.TabPage9.Controls.Add(Me.Panel23)
        Me.TabPage9.Controls.Add(Me.Panel24)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(593, 370)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'cbArticulosEntradas
        '
        Me.cbArticulosEntradas.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbArticulosEntradas.FormattingEnabled = True
        Me.cbArticulosEntradas.Location = New System.Drawing.Point(248, 144)
        Me.cbArticulosEntradas.Name = "cbArticulosEntradas"
        Me.cbArticulosEntradas.Size = New System.Drawing.Size(299, 23)
        Me.cbArticulosEntradas.TabIndex = 249
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(109, 147)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(133, 15)
        Me.Label45.TabIndex = 248
        Me.Label45.Text = "Seleccione el articulo"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(519, 344)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(66, 15)
        Me.Label46.TabIndex = 246
        Me.Label46.Text = "Cancelar"
        '
        'lblEntradasA
        '
        Me.lblEntradasA.AutoSize = True
        Me.lblEntradasA.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradasA.Location = New System.Drawing.Point(452, 344)
        Me.lblEntradasA.Name = "lblEntradasA"
        Me.lblEntradasA.Size = New System.Drawing.Size(61, 15)
        Me.lblEntradasA.TabIndex = 244
        Me.lblEntradasA.Text = "Aceptar"
        '
        'chConFotoEntradasArticulo
        '
        Me.chConFotoEntradasArticulo.AutoSize = True
        Me.chConFotoEntradasArticulo.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chConFotoEntradasArticulo.Location = New System.Drawing.Point(110, 211)
        Me.chConFotoEntradasArticulo.Name = "chConFotoEntradasArticulo"
        Me.chConFotoEntradasArticulo.Size = New System.Drawing.Size(192, 19)
        Me.chConFotoEntradasArticulo.TabIndex = 135
        Me.chConFotoEntradasArticulo.Text = "Mostrar articulos con fotos"
        Me.chConFotoEntradasArticulo.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(519, 344)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 15)
        Me.Label3.TabIndex = 246
        Me.Label3.Text = "Cancelar"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(452, 344)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 15)
        Me.Label4.TabIndex = 244
        Me.Label4.Text = "Aceptar"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(110, 170)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(192, 19)
        Me.CheckBox2.TabIndex = 135
        Me.CheckBox2.Text = "Mostrar articulos con fotos"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(110, 132)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(142, 19)
        Me.RadioButton3.TabIndex = 134
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Todos los articulos"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(110, 107)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(169, 19)
        Me.RadioButton4.TabIndex = 133
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Articulos con existencia"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(253, 127)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(322, 23)
        Me.ComboBox2.TabIndex = 248
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(107, 129)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 15)
        Me.Label10.TabIndex = 247
        Me.Label10.Text = "Seleccione la empresa"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(519, 344)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 15)
        Me.Label11.TabIndex = 246
        Me.Label11.Text = "Cancelar"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(452, 344)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 15)
        Me.Label12.TabIndex = 244
        Me.Label12.Text = "Aceptar"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(110, 170)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(192, 19)
        Me.CheckBox4.TabIndex = 135
        Me.CheckBox4.Text = "Mostrar articulos con fotos"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(358, 147)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(71, 15)
        Me.Label40.TabIndex = 250
        Me.Label40.Text = "Fecha final"
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker5.Location = New System.Drawing.Point(441, 144)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(124, 22)
        Me.DateTimePicker5.TabIndex = 249
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(109, 147)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(77, 15)
        Me.Label41.TabIndex = 248
        Me.Label41.Text = "Fecha inicio"
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker6.Location = New System.Drawing.Point(192, 144)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.Size = New System.Drawing.Size(124, 22)
        Me.DateTimePicker6.TabIndex = 247
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(519, 344)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(66, 15)
        Me.Label42.TabIndex = 246
        Me.Label42.Text = "Cancelar"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(452, 344)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(61, 15)
        Me.Label43.TabIndex = 244
        Me.Label43.Text = "Aceptar"
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Font = New System.Drawing.Font("Lucida Bright", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox11.Location = New System.Drawing.Point(110, 211)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(192, 19)
        Me.CheckBox11.TabIndex = 135
        Me.CheckBox11.Text = "Mostrar articulos con fotos"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'btnExistencias
        '
        Me.btnExistencias.BackColor = System.Drawing.Color.Transparent
        Me.btnExistencias.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExistencias.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExistencias.Image = My.Resources.Resources.report
        Me.btnExistencias.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExistencias.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnExistencias.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExistencias.Name = "btnExistencias"
        Me.btnExistencias.Size = New System.Drawing.Size(229, 36)
        Me.btnExistencias.Text = "    &Listado de Existencias "
        Me.btnExistencias.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnArticulosTipo
        '
        Me.btnArticulosTipo.BackColor = System.Drawing.Color.Transparent
        Me.btnArticulosTipo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnArticulosTipo.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnArticulosTipo.Image = My.Resources.Resources.report
        Me.btnArticulosTipo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnArticulosTipo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnArticulosTipo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnArticulosTipo.Name = "btnArticulosTipo"
        Me.btnArticulosTipo.Size = New System.Drawing.Size(229, 36)
        Me.btnArticulosTipo.Text = "    &Articulos por Tipo"
        Me.btnArticulosTipo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnArticulosPresentacion
        '
        Me.btnArticulosPresentacion.BackColor = System.Drawing.Color.Transparent
        Me.btnArticulosPresentacion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnArticulosPresentacion.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnArticulosPresentacion.Image = My.Resources.Resources.report
        Me.btnArticulosPresentacion.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnArticulosPresentacion.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnArticulosPresentacion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnArticulosPresentacion.Name = "btnArticulosPresentacion"
        Me.btnArticulosPresentacion.Size = New System.Drawing.Size(229, 36)
        Me.btnArticulosPresentacion.Text = "    &Articulos por Presentacion "
        Me.btnArticulosPresentacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnArticulosUbicacion
        '
        Me.btnArticulosUbicacion.BackColor = System.Drawing.Color.Transparent
        Me.btnArticulosUbicacion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnArticulosUbicacion.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnArticulosUbicacion.Image = My.Resources.Resources.report
        Me.btnArticulosUbicacion.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnArticulosUbicacion.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnArticulosUbicacion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnArticulosUbicacion.Name = "btnArticulosUbicacion"
        Me.btnArticulosUbicacion.Size = New System.Drawing.Size(229, 36)
        Me.btnArticulosUbicacion.Text = "    &Articulos por Ubicacion "
        Me.btnArticulosUbicacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSalidasPeriodo
        '
        Me.btnSalidasPeriodo.BackColor = System.Drawing.Color.Transparent
        Me.btnSalidasPeriodo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSalidasPeriodo.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalidasPeriodo.Image = My.Resources.Resources.report
        Me.btnSalidasPeriodo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSalidasPeriodo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSalidasPeriodo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSalidasPeriodo.Name = "btnSalidasPeriodo"
        Me.btnSalidasPeriodo.Size = New System.Drawing.Size(229, 36)
        Me.btnSalidasPeriodo.Text = "    &Salidas por Periodo"
        Me.btnSalidasPeriodo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSalidaArticulo
        '
        Me.btnSalidaArticulo.BackColor = System.Drawing.Color.Transparent
        Me.btnSalidaArticulo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSalidaArticulo.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalidaArticulo.Image = My.Resources.Resources.report
        Me.btnSalidaArticulo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSalidaArticulo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSalidaArticulo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSalidaArticulo.Name = "btnSalidaArticulo"
        Me.btnSalidaArticulo.Size = New System.Drawing.Size(229, 36)
        Me.btnSalidaArticulo.Text = "    &Salidas por Articulo"
        Me.btnSalidaArticulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnEntradaPeriodo
        '
        Me.btnEntradaPeriodo.BackColor = System.Drawing.Color.Transparent
        Me.btnEntradaPeriodo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEntradaPeriodo.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEntradaPeriodo.Image = My.Resources.Resources.report
        Me.btnEntradaPeriodo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEntradaPeriodo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnEntradaPeriodo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEntradaPeriodo.Name = "btnEntradaPeriodo"
        Me.btnEntradaPeriodo.Size = New System.Drawing.Size(229, 36)
        Me.btnEntradaPeriodo.Text = "    &Entradas por Periodo"
        Me.btnEntradaPeriodo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnEntradaArticulo
        '
        Me.btnEntradaArticulo.BackColor = System.Drawing.Color.Transparent
        Me.btnEntradaArticulo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEntradaArticulo.Font = New System.Drawing.Font("Lucida Bright", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEntradaArticulo.Image = My.Resources.Resources.report
        Me.btnEntradaArticulo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEntradaArticulo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnEntradaArticulo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEntradaArticulo.Name = "btnEntradaArticulo"
        Me.btnEntradaArticulo.Size = New System.Drawing.Size(229, 36)
        Me.btnEntradaArticulo.Text = "    &Entradas por Articulo"
        Me.btnEntradaArticulo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAceptarExistencias
        '
        Me.btnAceptarExistencias.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptarExistencias.BackgroundImage = My.Resources.Resources.Check_Mark
        Me.btnAceptarExistencias.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAceptarExistencias.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAceptarExistencias.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAceptarExistencias.FlatAppearance.BorderSize = 0
        Me.btnAceptarExistencias.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnAceptarExistencias.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAceptarExistencias.Location = New System.Drawing.Point(455, 295)
        Me.btnAceptarExistencias.Name = "btnAceptarExistencias"
        Me.btnAceptarExistencias.Size = New System.Drawing.Size(47, 46)
        Me.btnAceptarExistencias.TabIndex = 243
        Me.btnAceptarExistencias.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = My.Resources.Resources.Shutdown_1
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(528, 295)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(47, 46)
        Me.Button2.TabIndex = 245
        Me.Button2.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.document
        Me.PictureBox2.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(95, 88)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 129
        Me.PictureBox2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.monday_banners
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(55, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(530, 50)
        Me.Panel1.TabIndex = 131
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Lucida Bright", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(60, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(306, 31)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Listado de Existencias"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.b2
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Location = New System.Drawing.Point(25, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(50, 352)
        Me.Panel2.TabIndex = 132
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = My.Resources.Resources.Check_Mark
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(455, 295)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(47, 46)
        Me.Button4.TabIndex = 243
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImage = My.Resources.Resources.Shutdown_1
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(528, 295)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(47, 46)
        Me.Button5.TabIndex = 245
        Me.Button5.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = My.Resources.Resources.document
        Me.PictureBox3.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(95, 88)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 129
        Me.PictureBox3.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = My.Resources.Resources.monday_banners
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Location = New System.Drawing.Point(55, 25)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(530, 50)
        Me.Panel5.TabIndex = 131
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Lucida Bright", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Location = New System.Drawing.Point(60, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(314, 31)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Articulos por Empresa"
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = My.Resources.Resources.b2
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.Location = New System.Drawing.Point(25, 7)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(50, 352)
        Me.Panel6.TabIndex = 132
        '
        'btnAceptarTipos
        '
        Me.btnAceptarTipos.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptarTipos.BackgroundImage = My.Resources.Resources.Check_Mark
        Me.btnAceptarTipos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAceptarTipos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAceptarTipos.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAceptarTipos.FlatAppearance.BorderSize = 0
        Me.btnAceptarTipos.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnAceptarTipos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAceptarTipos.Location = New System.Drawing.Point(455, 295)
        Me.btnAceptarTipos.Name = "btnAceptarTipos"
        Me.btnAceptarTipos.Size = New System.Drawing.Size(47, 46)
        Me.btnAceptarTipos.TabIndex = 243
        Me.btnAceptarTipos.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Transparent
        Me.Button9.BackgroundImage = My.Resources.Resources.Shutdown_1
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(528, 295)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(47, 46)
        Me.Button9.TabIndex = 245
        Me.Button9.UseVisualStyleBackColor = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = My.Resources.Resources.document
        Me.PictureBox5.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(95, 88)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 129
        Me.PictureBox5.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.BackgroundImage = My.Resources.Resources.monday_banners
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.Controls.Add(Me.Label17)
        Me.Panel9.Location = New System.Drawing.Point(55, 25)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(530, 50)
        Me.Panel9.TabIndex = 131
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Lucida Bright", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.Location = New System.Drawing.Point(60, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(274, 31)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Articulos por Tipos"
        '
        'Panel10
        '
        Me.Panel10.BackgroundImage = My.Resources.Resources.b2
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel10.Location = New System.Drawing.Point(25, 7)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(50, 352)
        Me.Panel10.TabIndex = 132
        '
        'btnAceptarPresentacion
        '
        Me.btnAceptarPresentacion.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptarPresentacion.BackgroundImage = My.Resources.Resources.Check_Mark
        Me.btnAceptarPresentacion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAceptarPresentacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAceptarPresentacion.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAceptarPresentacion.FlatAppearance.BorderSize = 0
        Me.btnAceptarPresentacion.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnAceptarPresentacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAceptarPresentacion.Location = New System.Drawing.Point(455, 295)
        Me.btnAceptarPresentacion.Name = "btnAceptarPresentacion"
        Me.btnAceptarPresentacion.Size = New System.Drawing.Size(47, 46)
        Me.btnAceptarPresentacion.TabIndex = 243
        Me.btnAceptarPresentacion.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Transparent
        Me.Button11.BackgroundImage = My.Resources.Resources.Shutdown_1
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(528, 295)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(47, 46)
        Me.Button11.TabIndex = 245
        Me.Button11.UseVisualStyleBackColor = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = My.Resources.Resources.document
        Me.PictureBox6.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(95, 88)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 129
        Me.PictureBox6.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.BackgroundImage = My.Resources.Resources.monday_banners
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel11.Controls.Add(Me.Label21)
        Me.Panel11.Location = New System.Drawing.Point(55, 25)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(530, 50)
        Me.Panel11.TabIndex = 131
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Lucida Bright", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label21.Location = New System.Drawing.Point(60, 9)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(370, 31)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "Articulos por Presentacion"
        '
        'Panel12
        '
        Me.Panel12.BackgroundImage = My.Resources.Resources.b2
        Me.Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel12.Location = New System.Drawing.Point(25, 7)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(50, 352)
        Me.Panel12.TabIndex = 132
        '
        'btnAceptarUbicacion
        '
        Me.btnAceptarUbicacion.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptarUbicacion.BackgroundImage = My.Resources.Resources.Check_Mark
        Me.btnAceptarUbicacion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAceptarUbicacion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAceptarUbicacion.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAceptarUbicacion.FlatAppearance.BorderSize = 0
        Me.btnAceptarUbicacion.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnAceptarUbicacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAceptarUbicacion.Location = New System.Drawing.Point(455, 295)
        Me.btnAceptarUbicacion.Name = "btnAceptarUbicacion"
        Me.btnAceptarUbicacion.Size = New System.Drawing.Size(47, 46)
        Me.btnAceptarUbicacion.TabIndex = 243
        Me.btnAceptarUbicacion.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.BackgroundImage = My.Resources.Resources.Shutdown_1
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Location = New System.Drawing.Point(528, 295)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(47, 46)
        Me.Button13.TabIndex = 245
        Me.Button13.UseVisualStyleBackColor = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = My.Resources.Resources.document
        Me.PictureBox7.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(95, 88)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 129
        Me.PictureBox7.TabStop = False
        '
        'Panel13
        '
        Me.Panel13.BackgroundImage = My.Resources.Resources.monday_banners
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel13.Controls.Add(Me.Label25)
        Me.Panel13.Location = New System.Drawing.Point(55, 25)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(530, 50)
        Me.Panel13.TabIndex = 131
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Lucida Bright", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label25.Location = New System.Drawing.Point(60, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(328, 31)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Articulos por Ubicacion"
        '
        'Panel14
        '
        Me.Panel14.BackgroundImage = My.Resources.Resources.b2
        Me.Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel14.Location = New System.Drawing.Point(25, 7)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(50, 352)
        Me.Panel14.TabIndex = 132
        '
        'btnAceptarSalidasP
        '
        Me.btnAceptarSalidasP.BackColor = System.Drawing.Color.Transparent
        Me.btnAceptarSalidasP.BackgroundImage = My.Resources.Resources.Check_Mark
        Me.btnAceptarSalidasP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAceptarSalidasP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAceptarSalidasP.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnAceptarSalidasP.FlatAppearance.BorderSize = 0
        Me.btnAceptarSalidasP.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnAceptarSalidasP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAceptarSalidasP.Location = New System.Drawing.Point(455, 295)
        Me.btnAceptarSalidasP.Name = "btnAceptarSalidasP"
        Me.btnAceptarSalidasP.Size = New System.Drawing.Size(47, 46)
        Me.btnAceptarSalidasP.TabIndex = 243
        Me.btnAceptarSalidasP.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Transparent
        Me.Button15.BackgroundImage = My.Resources.Resources.Shutdown_1
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Location = New System.Drawing.Point(528, 295)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(47, 46)
        Me.Button15.TabIndex = 245
        Me.Button15.UseVisualStyleBackColor = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = My.Resources.Resources.document
        Me.PictureBox8.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(95, 88)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 129
        Me.PictureBox8.TabStop = False
        '
        'Panel15
        '
        Me.Panel15.BackgroundImage = My.Resources.Resources.monday_banners
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel15.Controls.Add(Me.Label29)
        Me.Panel15.Location = New System.Drawing.Point(55, 25)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(530, 50)
        Me.Panel15.TabIndex = 131
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Lucida Bright", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label29.Location = New System.Drawing.Point(60, 9)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(271, 31)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "Salidas por periodo"
        '
        'Panel16
        '
        Me.Panel16.BackgroundImage = My.Resources.Resources.b2
        Me.Panel16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel16.Location = New System.Drawing.Point(25, 7)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(50, 352)
        Me.Panel16.TabIndex = 132
        '
        'Button8
        '
        Me.Button8.BackgroundImage = My.Resources.Resources.Search
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.SystemColors.ButtonFace
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(553, 143)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(22, 23)
        Me.Button8.TabIndex = 250
        Me.Button8.UseVisualStyleBackColor = True
        '
        'btnSalidasArticulo
        '
        Me.btnSalidasArticulo.BackColor = System.Drawing.Color.Transparent
        Me.btnSalidasArticulo.BackgroundImage = My.Resources.Resources.Check_Mark
        Me.btnSalidasArticulo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSalidasArticulo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSalidasArticulo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSalidasArticulo.FlatAppearance.BorderSize = 0
        Me.btnSalidasArticulo.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnSalidasArticulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSalidasArticulo.Location = New System.Drawing.Point(455, 295)
        Me.btnSalidasArticulo.Name = "btnSalidasArticulo"
        Me.btnSalidasArticulo.Size = New System.Drawing.Size(47, 46)
        Me.btnSalidasArticulo.TabIndex = 243
        Me.btnSalidasArticulo.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Transparent
        Me.Button17.BackgroundImage = My.Resources.Resources.Shutdown_1
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Location = New System.Drawing.Point(528, 295)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(47, 46)
        Me.Button17.TabIndex = 245
        Me.Button17.UseVisualStyleBackColor = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = My.Resources.Resources.document
        Me.PictureBox9.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(95, 88)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 129
        Me.PictureBox9.TabStop = False
        '
        'Panel17
        '
        Me.Panel17.BackgroundImage = My.Resources.Resources.monday_banners
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.Label35)
        Me.Panel17.Location = New System.Drawing.Point(55, 25)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(530, 50)
        Me.Panel17.TabIndex = 131
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Lucida Bright", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label35.Location = New System.Drawing.Point(60, 9)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(270, 31)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "Salidas por articulo"
        '
        'Panel18
        '
        Me.Panel18.BackgroundImage = My.Resources.Resources.b2
        Me.Panel18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel18.Location = New System.Drawing.Point(25, 7)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(50, 352)
        Me.Panel18.TabIndex = 132
        '
        'btnEntradasPeriodo
        '
        Me.btnEntradasPeriodo.BackColor = System.Drawing.Color.Transparent
        Me.btnEntradasPeriodo.BackgroundImage = My.Resources.Resources.Check_Mark
        Me.btnEntradasPeriodo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEntradasPeriodo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEntradasPeriodo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnEntradasPeriodo.FlatAppearance.BorderSize = 0
        Me.btnEntradasPeriodo.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnEntradasPeriodo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEntradasPeriodo.Location = New System.Drawing.Point(455, 295)
        Me.btnEntradasPeriodo.Name = "btnEntradasPeriodo"
        Me.btnEntradasPeriodo.Size = New System.Drawing.Size(47, 46)
        Me.btnEntradasPeriodo.TabIndex = 243
        Me.btnEntradasPeriodo.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Transparent
        Me.Button20.BackgroundImage = My.Resources.Resources.Shutdown_1
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Location = New System.Drawing.Point(528, 295)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(47, 46)
        Me.Button20.TabIndex = 245
        Me.Button20.UseVisualStyleBackColor = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.Image = My.Resources.Resources.document
        Me.PictureBox10.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(95, 88)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 129
        Me.PictureBox10.TabStop = False
        '
        'Panel19
        '
        Me.Panel19.BackgroundImage = My.Resources.Resources.monday_banners
        Me.Panel19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel19.Controls.Add(Me.Label39)
        Me.Panel19.Location = New System.Drawing.Point(55, 25)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(530, 50)
        Me.Panel19.TabIndex = 131
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Lucida Bright", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label39.Location = New System.Drawing.Point(60, 9)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(295, 31)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "Entradas por periodo"
        '
        'Panel20
        '
        Me.Panel20.BackgroundImage = My.Resources.Resources.b2
        Me.Panel20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel20.Location = New System.Drawing.Point(25, 7)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(50, 352)
        Me.Panel20.TabIndex = 132
        '
        'Button10
        '
        Me.Button10.BackgroundImage = My.Resources.Resources.Search
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.SystemColors.ButtonFace
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Location = New System.Drawing.Point(553, 143)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(22, 23)
        Me.Button10.TabIndex = 251
        Me.Button10.UseVisualStyleBackColor = True
        '
        'btnEntradasArticulos
        '
        Me.btnEntradasArticulos.BackColor = System.Drawing.Color.Transparent
        Me.btnEntradasArticulos.BackgroundImage = My.Resources.Resources.Check_Mark
        Me.btnEntradasArticulos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEntradasArticulos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEntradasArticulos.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnEntradasArticulos.FlatAppearance.BorderSize = 0
        Me.btnEntradasArticulos.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.btnEntradasArticulos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEntradasArticulos.Location = New System.Drawing.Point(455, 295)
        Me.btnEntradasArticulos.Name = "btnEntradasArticulos"
        Me.btnEntradasArticulos.Size = New System.Drawing.Size(47, 46)
        Me.btnEntradasArticulos.TabIndex = 243
        Me.btnEntradasArticulos.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Transparent
        Me.Button25.BackgroundImage = My.Resources.Resources.Shutdown_1
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Location = New System.Drawing.Point(528, 295)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(47, 46)
        Me.Button25.TabIndex = 245
        Me.Button25.UseVisualStyleBackColor = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.Image = My.Resources.Resources.document
        Me.PictureBox12.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(95, 88)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 129
        Me.PictureBox12.TabStop = False
        '
        'Panel23
        '
        Me.Panel23.BackgroundImage = My.Resources.Resources.monday_banners
        Me.Panel23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel23.Controls.Add(Me.Label48)
        Me.Panel23.Location = New System.Drawing.Point(55, 25)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(530, 50)
        Me.Panel23.TabIndex = 131
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Lucida Bright", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label48.Location = New System.Drawing.Point(60, 9)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(294, 31)
        Me.Label48.TabIndex = 9
        Me.Label48.Text = "Entradas por articulo"
        '
        'Panel24
        '
        Me.Panel24.BackgroundImage = My.Resources.Resources.b2
        Me.Panel24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel24.Location = New System.Drawing.Point(25, 7)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(50, 352)
        Me.Panel24.TabIndex = 132
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = My.Resources.Resources.Check_Mark
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(455, 295)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(47, 46)
        Me.Button1.TabIndex = 243
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImage = My.Resources.Resources.Shutdown_1
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(528, 295)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(47, 46)
        Me.Button3.TabIndex = 245
        Me.Button3.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.document
        Me.PictureBox1.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(95, 88)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 129
        Me.PictureBox1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.monday_banners
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Location = New System.Drawing.Point(55, 25)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(530, 50)
        Me.Panel3.TabIndex = 131
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Lucida Bright", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Location = New System.Drawing.Point(60, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(306, 31)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Listado de Existencias"
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.b2
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Location = New System.Drawing.Point(25, 7)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(50, 352)
        Me.Panel4.TabIndex = 132
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Transparent
        Me.Button6.BackgroundImage = My.Resources.Resources.Check_Mark
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(455, 295)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(47, 46)
        Me.Button6.TabIndex = 243
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.BackgroundImage = My.Resources.Resources.Shutdown_1
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(528, 295)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(47, 46)
        Me.Button7.TabIndex = 245
        Me.Button7.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = My.Resources.Resources.document
        Me.PictureBox4.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(95, 88)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 129
        Me.PictureBox4.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = My.Resources.Resources.monday_banners
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Location = New System.Drawing.Point(55, 25)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(530, 50)
        Me.Panel7.TabIndex = 131
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Lucida Bright", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.Location = New System.Drawing.Point(60, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(314, 31)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Articulos por Empresa"
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = My.Resources.Resources.b2
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Location = New System.Drawing.Point(25, 7)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(50, 352)
        Me.Panel8.TabIndex = 132
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Transparent
        Me.Button21.BackgroundImage = My.Resources.Resources.Check_Mark
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Location = New System.Drawing.Point(455, 295)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(47, 46)
        Me.Button21.TabIndex = 243
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Transparent
        Me.Button22.BackgroundImage = My.Resources.Resources.Shutdown_1
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Location = New System.Drawing.Point(528, 295)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(47, 46)
        Me.Button22.TabIndex = 245
        Me.Button22.UseVisualStyleBackColor = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Image = My.Resources.Resources.document
        Me.PictureBox11.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(95, 88)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 129
        Me.PictureBox11.TabStop = False
        '
        'Panel21
        '
        Me.Panel21.BackgroundImage = My.Resources.Resources.monday_banners
        Me.Panel21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel21.Controls.Add(Me.Label44)
        Me.Panel21.Location = New System.Drawing.Point(55, 25)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(530, 50)
        Me.Panel21.TabIndex = 131
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Lucida Bright", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label44.Location = New System.Drawing.Point(60, 9)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(271, 31)
        Me.Label44.TabIndex = 9
        Me.Label44.Text = "Salidas por periodo"
        '
        'Panel22
        '
        Me.Panel22.BackgroundImage = My.Resources.Resources.b2
        Me.Panel22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel22.Location = New System.Drawing.Point(25, 7)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(50, 352)
        Me.Panel22.TabIndex = 132
        '
        'frmInformes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(830, 372)
        Me.Controls.Add(Me.SplitContainer2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInformes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informes"
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnExistencias As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEntradaArticulo As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnSalidasPeriodo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSalidaArticulo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEntradaPeriodo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnArticulosUbicacion As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnArticulosTipo As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnArticulosPresentacion As System.Windows.Forms.ToolStripButton
    Friend WithEvents chConFoto As System.Windows.Forms.CheckBox
    Friend WithEvents rbTodosArticulos As System.Windows.Forms.RadioButton
    Friend WithEvents rbConExistencia As System.Windows.Forms.RadioButton
    Friend WithEvents btnAceptarExistencias As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblExistencias As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents cbTipos As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnAceptarTipos As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblTipos As System.Windows.Forms.Label
    Friend WithEvents chConfotoTipo As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents cbPresentaciones As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents btnAceptarPresentacion As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblPresentacion As System.Windows.Forms.Label
    Friend WithEvents chConfotoPresentacion As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents cbUbicaciones As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents btnAceptarUbicacion As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblUbicacion As System.Windows.Forms.Label
    Friend WithEvents chConfotoUbicacion As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents btnAceptarSalidasP As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblSalidasP As System.Windows.Forms.Label
    Friend WithEvents chConFotoSalidaPeriodo As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents dtFechaFinalSalidaPeriodo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents dtfechaInicioSalidaPeriodo As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents btnSalidasArticulo As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblSalidasA As System.Windows.Forms.Label
    Friend WithEvents chConfotoSalidaArticulo As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents cbArticulosSalidas As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents dtfechafinalentradaperiodo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents dtFechainicioentradaperiodo As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnEntradasPeriodo As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblEntradasP As System.Windows.Forms.Label
    Friend WithEvents chconfotoentradaperiodo As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents cbArticulosEntradas As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents btnEntradasArticulos As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents lblEntradasA As System.Windows.Forms.Label
    Friend WithEvents chConFotoEntradasArticulo As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button

End Class
