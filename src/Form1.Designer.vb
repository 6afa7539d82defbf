<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtlee = New System.Windows.Forms.RichTextBox()
        Me.txtescribe = New System.Windows.Forms.RichTextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tsbarra = New System.Windows.Forms.ToolStripProgressBar()
        Me.tstime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsautor = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblcompletado = New System.Windows.Forms.Label()
        Me.lblpalabras = New System.Windows.Forms.Label()
        Me.lblcaracteres = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblerror = New System.Windows.Forms.Label()
        Me.lblwpm = New System.Windows.Forms.Label()
        Me.btreset = New System.Windows.Forms.Button()
        Me.lblcpm = New System.Windows.Forms.Label()
        Me.mnuarchivo = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuayuda = New System.Windows.Forms.ToolStripMenuItem()
        Me.CómoFuncionaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuscarActualizacionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.AcercaDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDificultad = New System.Windows.Forms.ToolStripMenuItem()
        Me.FácilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DificilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ofd1 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DificultadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextosDeExámenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Examen00CostesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Examen01ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exámen02ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Examen03AntivirusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Examen04ESIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Examen05FacturaciónEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Examen06TxakoliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Examen07ClimaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Examen08ResultaEvidenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.LeerTextosEnPDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FácilToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MedioToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DifícilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OtrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Otros01ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Otros02ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Otros03ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Otros04ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Otros05ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersonalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Personal01ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Personal02ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Personal03ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PegarTextoPersonalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CómoIntroducirlosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Entrenamiento1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Entrenamiento2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpcionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.chkstopmenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColoresToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDeLosErroresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDeLosAciertosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorearElFondoDelTextoAnteErroresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SOSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AyudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcercaDeLaCertificaciónToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SentarseCorrectamenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EquipoDelKZGuneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComprobarActualizacionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SugerenciasYoErroresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcercaDeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorErrores = New System.Windows.Forms.ColorDialog()
        Me.ColorAciertos = New System.Windows.Forms.ColorDialog()
        Me.Color3 = New System.Windows.Forms.ColorDialog()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtlee
        '
        Me.txtlee.BackColor = System.Drawing.SystemColors.Control
        Me.txtlee.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtlee.DetectUrls = False
        Me.txtlee.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtlee.HideSelection = False
        Me.txtlee.Location = New System.Drawing.Point(21, 67)
        Me.txtlee.Name = "txtlee"
        Me.txtlee.ReadOnly = True
        Me.txtlee.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.txtlee.Size = New System.Drawing.Size(580, 44)
        Me.txtlee.TabIndex = 0
        Me.txtlee.Text = ""
        '
        'txtescribe
        '
        Me.txtescribe.Location = New System.Drawing.Point(9, 146)
        Me.txtescribe.Name = "txtescribe"
        Me.txtescribe.Size = New System.Drawing.Size(601, 143)
        Me.txtescribe.TabIndex = 1
        Me.txtescribe.Text = ""
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbarra, Me.tstime, Me.tsautor})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 303)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(759, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsbarra
        '
        Me.tsbarra.Name = "tsbarra"
        Me.tsbarra.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.tsbarra.Size = New System.Drawing.Size(400, 16)
        Me.tsbarra.Step = 1
        Me.tsbarra.Tag = "Progreso:"
        Me.tsbarra.ToolTipText = "Progreso"
        '
        'tstime
        '
        Me.tstime.Name = "tstime"
        Me.tstime.Size = New System.Drawing.Size(171, 17)
        Me.tstime.Spring = True
        Me.tstime.Text = "Tiempo:"
        '
        'tsautor
        '
        Me.tsautor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsautor.Enabled = False
        Me.tsautor.Name = "tsautor"
        Me.tsautor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tsautor.Size = New System.Drawing.Size(171, 17)
        Me.tsautor.Spring = True
        Me.tsautor.Text = "by nordavan"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblcompletado)
        Me.GroupBox1.Controls.Add(Me.lblpalabras)
        Me.GroupBox1.Controls.Add(Me.lblcaracteres)
        Me.GroupBox1.Location = New System.Drawing.Point(619, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(129, 96)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Propiedades del texto"
        '
        'lblcompletado
        '
        Me.lblcompletado.AutoSize = True
        Me.lblcompletado.Location = New System.Drawing.Point(15, 71)
        Me.lblcompletado.Name = "lblcompletado"
        Me.lblcompletado.Size = New System.Drawing.Size(66, 13)
        Me.lblcompletado.TabIndex = 12
        Me.lblcompletado.Text = "Completado:"
        '
        'lblpalabras
        '
        Me.lblpalabras.AutoSize = True
        Me.lblpalabras.Location = New System.Drawing.Point(15, 46)
        Me.lblpalabras.Name = "lblpalabras"
        Me.lblpalabras.Size = New System.Drawing.Size(51, 13)
        Me.lblpalabras.TabIndex = 6
        Me.lblpalabras.Text = "Palabras:"
        '
        'lblcaracteres
        '
        Me.lblcaracteres.AutoSize = True
        Me.lblcaracteres.Location = New System.Drawing.Point(15, 23)
        Me.lblcaracteres.Name = "lblcaracteres"
        Me.lblcaracteres.Size = New System.Drawing.Size(61, 13)
        Me.lblcaracteres.TabIndex = 5
        Me.lblcaracteres.Text = "Caracteres:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblerror)
        Me.GroupBox2.Controls.Add(Me.lblwpm)
        Me.GroupBox2.Controls.Add(Me.btreset)
        Me.GroupBox2.Controls.Add(Me.lblcpm)
        Me.GroupBox2.Location = New System.Drawing.Point(621, 139)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(127, 150)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Estadísticas"
        '
        'lblerror
        '
        Me.lblerror.AutoSize = True
        Me.lblerror.Location = New System.Drawing.Point(13, 71)
        Me.lblerror.Name = "lblerror"
        Me.lblerror.Size = New System.Drawing.Size(60, 13)
        Me.lblerror.TabIndex = 13
        Me.lblerror.Text = "% Error: 0%"
        '
        'lblwpm
        '
        Me.lblwpm.AutoSize = True
        Me.lblwpm.Location = New System.Drawing.Point(13, 48)
        Me.lblwpm.Name = "lblwpm"
        Me.lblwpm.Size = New System.Drawing.Size(46, 13)
        Me.lblwpm.TabIndex = 9
        Me.lblwpm.Text = "WPM: 0"
        '
        'btreset
        '
        Me.btreset.Location = New System.Drawing.Point(16, 94)
        Me.btreset.Name = "btreset"
        Me.btreset.Size = New System.Drawing.Size(95, 47)
        Me.btreset.TabIndex = 8
        Me.btreset.Text = "Empezar de nuevo"
        Me.btreset.UseVisualStyleBackColor = True
        '
        'lblcpm
        '
        Me.lblcpm.AutoSize = True
        Me.lblcpm.Location = New System.Drawing.Point(13, 25)
        Me.lblcpm.Name = "lblcpm"
        Me.lblcpm.Size = New System.Drawing.Size(42, 13)
        Me.lblcpm.TabIndex = 5
        Me.lblcpm.Text = "CPM: 0"
        '
        'mnuarchivo
        '
        Me.mnuarchivo.Name = "mnuarchivo"
        Me.mnuarchivo.Size = New System.Drawing.Size(32, 19)
        '
        'AbrirToolStripMenuItem
        '
        Me.AbrirToolStripMenuItem.Name = "AbrirToolStripMenuItem"
        Me.AbrirToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'GuardarToolStripMenuItem
        '
        Me.GuardarToolStripMenuItem.Name = "GuardarToolStripMenuItem"
        Me.GuardarToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(6, 6)
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'mnuayuda
        '
        Me.mnuayuda.Name = "mnuayuda"
        Me.mnuayuda.Size = New System.Drawing.Size(32, 19)
        '
        'CómoFuncionaToolStripMenuItem
        '
        Me.CómoFuncionaToolStripMenuItem.Name = "CómoFuncionaToolStripMenuItem"
        Me.CómoFuncionaToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'BuscarActualizacionesToolStripMenuItem
        '
        Me.BuscarActualizacionesToolStripMenuItem.Name = "BuscarActualizacionesToolStripMenuItem"
        Me.BuscarActualizacionesToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(6, 6)
        '
        'AcercaDeToolStripMenuItem
        '
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        Me.AcercaDeToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'mnuDificultad
        '
        Me.mnuDificultad.Name = "mnuDificultad"
        Me.mnuDificultad.Size = New System.Drawing.Size(32, 19)
        '
        'FácilToolStripMenuItem
        '
        Me.FácilToolStripMenuItem.Name = "FácilToolStripMenuItem"
        Me.FácilToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'MedioToolStripMenuItem
        '
        Me.MedioToolStripMenuItem.Name = "MedioToolStripMenuItem"
        Me.MedioToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'DificilToolStripMenuItem
        '
        Me.DificilToolStripMenuItem.Name = "DificilToolStripMenuItem"
        Me.DificilToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'ofd1
        '
        Me.ofd1.FileName = "OpenFileDialog1"
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.DificultadToolStripMenuItem, Me.OpcionesToolStripMenuItem, Me.SOSToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(759, 24)
        Me.MenuStrip2.TabIndex = 10
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalirToolStripMenuItem1})
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ArchivoToolStripMenuItem.Text = "Archivo"
        '
        'SalirToolStripMenuItem1
        '
        Me.SalirToolStripMenuItem1.Name = "SalirToolStripMenuItem1"
        Me.SalirToolStripMenuItem1.Size = New System.Drawing.Size(105, 22)
        Me.SalirToolStripMenuItem1.Text = "&Salir"
        '
        'DificultadToolStripMenuItem
        '
        Me.DificultadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextosDeExámenToolStripMenuItem, Me.ToolStripSeparator2, Me.FácilToolStripMenuItem1, Me.MedioToolStripMenuItem1, Me.DifícilToolStripMenuItem, Me.ToolStripMenuItem1, Me.OtrosToolStripMenuItem, Me.PersonalesToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripMenuItem11})
        Me.DificultadToolStripMenuItem.Name = "DificultadToolStripMenuItem"
        Me.DificultadToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.DificultadToolStripMenuItem.Text = "Textos"
        '
        'TextosDeExámenToolStripMenuItem
        '
        Me.TextosDeExámenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Examen00CostesToolStripMenuItem, Me.Examen01ToolStripMenuItem, Me.Exámen02ToolStripMenuItem, Me.Examen03AntivirusToolStripMenuItem, Me.Examen04ESIToolStripMenuItem, Me.Examen05FacturaciónEToolStripMenuItem, Me.Examen06TxakoliToolStripMenuItem, Me.Examen07ClimaToolStripMenuItem, Me.Examen08ResultaEvidenteToolStripMenuItem, Me.ToolStripSeparator3, Me.LeerTextosEnPDFToolStripMenuItem})
        Me.TextosDeExámenToolStripMenuItem.Name = "TextosDeExámenToolStripMenuItem"
        Me.TextosDeExámenToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.TextosDeExámenToolStripMenuItem.Text = "Textos de Exámen"
        '
        'Examen00CostesToolStripMenuItem
        '
        Me.Examen00CostesToolStripMenuItem.Name = "Examen00CostesToolStripMenuItem"
        Me.Examen00CostesToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.Examen00CostesToolStripMenuItem.Text = "Examen 00 - Costes"
        '
        'Examen01ToolStripMenuItem
        '
        Me.Examen01ToolStripMenuItem.Name = "Examen01ToolStripMenuItem"
        Me.Examen01ToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.Examen01ToolStripMenuItem.Text = "Examen 01 - Normas"
        '
        'Exámen02ToolStripMenuItem
        '
        Me.Exámen02ToolStripMenuItem.Name = "Exámen02ToolStripMenuItem"
        Me.Exámen02ToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.Exámen02ToolStripMenuItem.Text = "Examen 02 - IT Txartela"
        '
        'Examen03AntivirusToolStripMenuItem
        '
        Me.Examen03AntivirusToolStripMenuItem.Name = "Examen03AntivirusToolStripMenuItem"
        Me.Examen03AntivirusToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.Examen03AntivirusToolStripMenuItem.Text = "Examen 03 - Antivirus"
        '
        'Examen04ESIToolStripMenuItem
        '
        Me.Examen04ESIToolStripMenuItem.Name = "Examen04ESIToolStripMenuItem"
        Me.Examen04ESIToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.Examen04ESIToolStripMenuItem.Text = "Examen 04 - ESI"
        '
        'Examen05FacturaciónEToolStripMenuItem
        '
        Me.Examen05FacturaciónEToolStripMenuItem.Name = "Examen05FacturaciónEToolStripMenuItem"
        Me.Examen05FacturaciónEToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.Examen05FacturaciónEToolStripMenuItem.Text = "Examen 05 - Facturación.E"
        '
        'Examen06TxakoliToolStripMenuItem
        '
        Me.Examen06TxakoliToolStripMenuItem.Name = "Examen06TxakoliToolStripMenuItem"
        Me.Examen06TxakoliToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.Examen06TxakoliToolStripMenuItem.Text = "Examen 06 - Txakoli"
        '
        'Examen07ClimaToolStripMenuItem
        '
        Me.Examen07ClimaToolStripMenuItem.Name = "Examen07ClimaToolStripMenuItem"
        Me.Examen07ClimaToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.Examen07ClimaToolStripMenuItem.Text = "Examen 07 - Clima"
        '
        'Examen08ResultaEvidenteToolStripMenuItem
        '
        Me.Examen08ResultaEvidenteToolStripMenuItem.Name = "Examen08ResultaEvidenteToolStripMenuItem"
        Me.Examen08ResultaEvidenteToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.Examen08ResultaEvidenteToolStripMenuItem.Text = "Examen 08 - Resulta evidente"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(226, 6)
        '
        'LeerTextosEnPDFToolStripMenuItem
        '
        Me.LeerTextosEnPDFToolStripMenuItem.Name = "LeerTextosEnPDFToolStripMenuItem"
        Me.LeerTextosEnPDFToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.LeerTextosEnPDFToolStripMenuItem.Text = "Leer Textos en PDF"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(171, 6)
        '
        'FácilToolStripMenuItem1
        '
        Me.FácilToolStripMenuItem1.Name = "FácilToolStripMenuItem1"
        Me.FácilToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.FácilToolStripMenuItem1.Text = "Fácil"
        '
        'MedioToolStripMenuItem1
        '
        Me.MedioToolStripMenuItem1.Name = "MedioToolStripMenuItem1"
        Me.MedioToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.MedioToolStripMenuItem1.Text = "Medio"
        '
        'DifícilToolStripMenuItem
        '
        Me.DifícilToolStripMenuItem.Name = "DifícilToolStripMenuItem"
        Me.DifícilToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.DifícilToolStripMenuItem.Text = "Difícil"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(171, 6)
        '
        'OtrosToolStripMenuItem
        '
        Me.OtrosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Otros01ToolStripMenuItem, Me.Otros02ToolStripMenuItem, Me.Otros03ToolStripMenuItem, Me.Otros04ToolStripMenuItem, Me.Otros05ToolStripMenuItem})
        Me.OtrosToolStripMenuItem.Name = "OtrosToolStripMenuItem"
        Me.OtrosToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.OtrosToolStripMenuItem.Text = "Otros"
        '
        'Otros01ToolStripMenuItem
        '
        Me.Otros01ToolStripMenuItem.Name = "Otros01ToolStripMenuItem"
        Me.Otros01ToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.Otros01ToolStripMenuItem.Text = "01"
        '
        'Otros02ToolStripMenuItem
        '
        Me.Otros02ToolStripMenuItem.Name = "Otros02ToolStripMenuItem"
        Me.Otros02ToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.Otros02ToolStripMenuItem.Text = "02"
        '
        'Otros03ToolStripMenuItem
        '
        Me.Otros03ToolStripMenuItem.Name = "Otros03ToolStripMenuItem"
        Me.Otros03ToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.Otros03ToolStripMenuItem.Text = "03"
        '
        'Otros04ToolStripMenuItem
        '
        Me.Otros04ToolStripMenuItem.Name = "Otros04ToolStripMenuItem"
        Me.Otros04ToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.Otros04ToolStripMenuItem.Text = "04"
        '
        'Otros05ToolStripMenuItem
        '
        Me.Otros05ToolStripMenuItem.Name = "Otros05ToolStripMenuItem"
        Me.Otros05ToolStripMenuItem.Size = New System.Drawing.Size(97, 22)
        Me.Otros05ToolStripMenuItem.Text = "05"
        '
        'PersonalesToolStripMenuItem
        '
        Me.PersonalesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Personal01ToolStripMenuItem, Me.Personal02ToolStripMenuItem, Me.Personal03ToolStripMenuItem, Me.ToolStripSeparator4, Me.PegarTextoPersonalToolStripMenuItem, Me.CómoIntroducirlosToolStripMenuItem})
        Me.PersonalesToolStripMenuItem.Name = "PersonalesToolStripMenuItem"
        Me.PersonalesToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.PersonalesToolStripMenuItem.Text = "Personales"
        '
        'Personal01ToolStripMenuItem
        '
        Me.Personal01ToolStripMenuItem.Name = "Personal01ToolStripMenuItem"
        Me.Personal01ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.Personal01ToolStripMenuItem.Text = "Personal 01"
        '
        'Personal02ToolStripMenuItem
        '
        Me.Personal02ToolStripMenuItem.Name = "Personal02ToolStripMenuItem"
        Me.Personal02ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.Personal02ToolStripMenuItem.Text = "Personal 02"
        '
        'Personal03ToolStripMenuItem
        '
        Me.Personal03ToolStripMenuItem.Name = "Personal03ToolStripMenuItem"
        Me.Personal03ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.Personal03ToolStripMenuItem.Text = "Personal 03"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(180, 6)
        '
        'PegarTextoPersonalToolStripMenuItem
        '
        Me.PegarTextoPersonalToolStripMenuItem.Name = "PegarTextoPersonalToolStripMenuItem"
        Me.PegarTextoPersonalToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.PegarTextoPersonalToolStripMenuItem.Text = "Pegar un texto personal..."
        '
        'CómoIntroducirlosToolStripMenuItem
        '
        Me.CómoIntroducirlosToolStripMenuItem.Name = "CómoIntroducirlosToolStripMenuItem"
        Me.CómoIntroducirlosToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.CómoIntroducirlosToolStripMenuItem.Text = "¿Cómo introducirlos?"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(171, 6)
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Entrenamiento1ToolStripMenuItem, Me.Entrenamiento2ToolStripMenuItem})
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(174, 22)
        Me.ToolStripMenuItem11.Text = "Entrenamiento"
        '
        'Entrenamiento1ToolStripMenuItem
        '
        Me.Entrenamiento1ToolStripMenuItem.Name = "Entrenamiento1ToolStripMenuItem"
        Me.Entrenamiento1ToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.Entrenamiento1ToolStripMenuItem.Text = "Entrenamiento 01"
        '
        'Entrenamiento2ToolStripMenuItem
        '
        Me.Entrenamiento2ToolStripMenuItem.Name = "Entrenamiento2ToolStripMenuItem"
        Me.Entrenamiento2ToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.Entrenamiento2ToolStripMenuItem.Text = "Entrenamiento 02"
        '
        'OpcionesToolStripMenuItem
        '
        Me.OpcionesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.chkstopmenu, Me.ColoresToolStripMenuItem1})
        Me.OpcionesToolStripMenuItem.Name = "OpcionesToolStripMenuItem"
        Me.OpcionesToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.OpcionesToolStripMenuItem.Text = "Opciones"
        '
        'chkstopmenu
        '
        Me.chkstopmenu.CheckOnClick = True
        Me.chkstopmenu.Name = "chkstopmenu"
        Me.chkstopmenu.Size = New System.Drawing.Size(243, 22)
        Me.chkstopmenu.Text = "Parar cuando se cometa un error"
        Me.chkstopmenu.ToolTipText = "Tu decides si la prueba para al cometer un error"
        '
        'ColoresToolStripMenuItem1
        '
        Me.ColoresToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColorDeLosErroresToolStripMenuItem, Me.ColorDeLosAciertosToolStripMenuItem, Me.ColorearElFondoDelTextoAnteErroresToolStripMenuItem})
        Me.ColoresToolStripMenuItem1.Name = "ColoresToolStripMenuItem1"
        Me.ColoresToolStripMenuItem1.Size = New System.Drawing.Size(243, 22)
        Me.ColoresToolStripMenuItem1.Text = "Colores"
        '
        'ColorDeLosErroresToolStripMenuItem
        '
        Me.ColorDeLosErroresToolStripMenuItem.Name = "ColorDeLosErroresToolStripMenuItem"
        Me.ColorDeLosErroresToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
        Me.ColorDeLosErroresToolStripMenuItem.Text = "Color de los errores"
        '
        'ColorDeLosAciertosToolStripMenuItem
        '
        Me.ColorDeLosAciertosToolStripMenuItem.Name = "ColorDeLosAciertosToolStripMenuItem"
        Me.ColorDeLosAciertosToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
        Me.ColorDeLosAciertosToolStripMenuItem.Text = "Color de los aciertos"
        '
        'ColorearElFondoDelTextoAnteErroresToolStripMenuItem
        '
        Me.ColorearElFondoDelTextoAnteErroresToolStripMenuItem.CheckOnClick = True
        Me.ColorearElFondoDelTextoAnteErroresToolStripMenuItem.Name = "ColorearElFondoDelTextoAnteErroresToolStripMenuItem"
        Me.ColorearElFondoDelTextoAnteErroresToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
        Me.ColorearElFondoDelTextoAnteErroresToolStripMenuItem.Text = "Colorear el fondo del texto ante errores"
        '
        'SOSToolStripMenuItem
        '
        Me.SOSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AyudaToolStripMenuItem, Me.ComprobarActualizacionesToolStripMenuItem, Me.SugerenciasYoErroresToolStripMenuItem, Me.AcercaDeToolStripMenuItem1})
        Me.SOSToolStripMenuItem.Name = "SOSToolStripMenuItem"
        Me.SOSToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
        Me.SOSToolStripMenuItem.Text = "?"
        '
        'AyudaToolStripMenuItem
        '
        Me.AyudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AcercaDeLaCertificaciónToolStripMenuItem1, Me.SentarseCorrectamenteToolStripMenuItem, Me.EquipoDelKZGuneToolStripMenuItem})
        Me.AyudaToolStripMenuItem.Name = "AyudaToolStripMenuItem"
        Me.AyudaToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.AyudaToolStripMenuItem.Text = "Ayuda"
        '
        'AcercaDeLaCertificaciónToolStripMenuItem1
        '
        Me.AcercaDeLaCertificaciónToolStripMenuItem1.Name = "AcercaDeLaCertificaciónToolStripMenuItem1"
        Me.AcercaDeLaCertificaciónToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.AcercaDeLaCertificaciónToolStripMenuItem1.Text = "Acerca de la certificación"
        '
        'SentarseCorrectamenteToolStripMenuItem
        '
        Me.SentarseCorrectamenteToolStripMenuItem.Name = "SentarseCorrectamenteToolStripMenuItem"
        Me.SentarseCorrectamenteToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.SentarseCorrectamenteToolStripMenuItem.Text = "Sentarse correctamente"
        '
        'EquipoDelKZGuneToolStripMenuItem
        '
        Me.EquipoDelKZGuneToolStripMenuItem.Name = "EquipoDelKZGuneToolStripMenuItem"
        Me.EquipoDelKZGuneToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.EquipoDelKZGuneToolStripMenuItem.Text = "Equipo del KZ-Gune"
        '
        'ComprobarActualizacionesToolStripMenuItem
        '
        Me.ComprobarActualizacionesToolStripMenuItem.Name = "ComprobarActualizacionesToolStripMenuItem"
        Me.ComprobarActualizacionesToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ComprobarActualizacionesToolStripMenuItem.Text = "Comprobar Actualizaciones"
        '
        'SugerenciasYoErroresToolStripMenuItem
        '
        Me.SugerenciasYoErroresToolStripMenuItem.Name = "SugerenciasYoErroresToolStripMenuItem"
        Me.SugerenciasYoErroresToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.SugerenciasYoErroresToolStripMenuItem.Text = "Sugerencias y/o errores"
        '
        'AcercaDeToolStripMenuItem1
        '
        Me.AcercaDeToolStripMenuItem1.Name = "AcercaDeToolStripMenuItem1"
        Me.AcercaDeToolStripMenuItem1.Size = New System.Drawing.Size(214, 22)
        Me.AcercaDeToolStripMenuItem1.Text = "Acerca de..."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(759, 325)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Controls.Add(Me.txtescribe)
        Me.Controls.Add(Me.txtlee)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip2
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SOS Mecanografía 1.X"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtlee As System.Windows.Forms.RichTextBox
    Friend WithEvents txtescribe As System.Windows.Forms.RichTextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tsbarra As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents tstime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblpalabras As System.Windows.Forms.Label
    Friend WithEvents lblcaracteres As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btreset As System.Windows.Forms.Button
    Friend WithEvents lblwpm As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuarchivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuayuda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CómoFuncionaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuscarActualizacionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AcercaDeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDificultad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FácilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DificilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ofd1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents DificultadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FácilToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedioToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DifícilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArchivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SOSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AyudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComprobarActualizacionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcercaDeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblcpm As System.Windows.Forms.Label
    Friend WithEvents lblcompletado As System.Windows.Forms.Label
    Friend WithEvents lblerror As System.Windows.Forms.Label
    Friend WithEvents tsautor As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents OtrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Otros01ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Otros02ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Otros03ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Otros04ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Otros05ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SugerenciasYoErroresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersonalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Personal01ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Personal02ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Personal03ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpcionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkstopmenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextosDeExámenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Examen01ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Exámen02ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Examen03AntivirusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Examen04ESIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Examen05FacturaciónEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Examen06TxakoliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Examen07ClimaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcercaDeLaCertificaciónToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SentarseCorrectamenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EquipoDelKZGuneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Entrenamiento1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Entrenamiento2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeerTextosEnPDFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CómoIntroducirlosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PegarTextoPersonalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Examen00CostesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorErrores As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorAciertos As System.Windows.Forms.ColorDialog
    Friend WithEvents ColoresToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDeLosErroresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDeLosAciertosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Color3 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorearElFondoDelTextoAnteErroresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Examen08ResultaEvidenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
